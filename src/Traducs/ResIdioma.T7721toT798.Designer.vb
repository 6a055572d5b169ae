Namespace My.Resources

    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    Partial Friend Class ResIdioma

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7721() As String
            Get
                Return ResourceManager.GetString("T7721", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7722() As String
            Get
                Return ResourceManager.GetString("T7722", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7723() As String
            Get
                Return ResourceManager.GetString("T7723", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7724() As String
            Get
                Return ResourceManager.GetString("T7724", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7725() As String
            Get
                Return ResourceManager.GetString("T7725", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7726() As String
            Get
                Return ResourceManager.GetString("T7726", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7727() As String
            Get
                Return ResourceManager.GetString("T7727", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7728() As String
            Get
                Return ResourceManager.GetString("T7728", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7729() As String
            Get
                Return ResourceManager.GetString("T7729", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T773() As String
            Get
                Return ResourceManager.GetString("T773", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7730() As String
            Get
                Return ResourceManager.GetString("T7730", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7731() As String
            Get
                Return ResourceManager.GetString("T7731", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7732() As String
            Get
                Return ResourceManager.GetString("T7732", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7733() As String
            Get
                Return ResourceManager.GetString("T7733", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7734() As String
            Get
                Return ResourceManager.GetString("T7734", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7735() As String
            Get
                Return ResourceManager.GetString("T7735", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7736() As String
            Get
                Return ResourceManager.GetString("T7736", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7737() As String
            Get
                Return ResourceManager.GetString("T7737", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7738() As String
            Get
                Return ResourceManager.GetString("T7738", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7739() As String
            Get
                Return ResourceManager.GetString("T7739", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T774() As String
            Get
                Return ResourceManager.GetString("T774", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7740() As String
            Get
                Return ResourceManager.GetString("T7740", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7741() As String
            Get
                Return ResourceManager.GetString("T7741", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7742() As String
            Get
                Return ResourceManager.GetString("T7742", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7743() As String
            Get
                Return ResourceManager.GetString("T7743", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7744() As String
            Get
                Return ResourceManager.GetString("T7744", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7745() As String
            Get
                Return ResourceManager.GetString("T7745", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7746() As String
            Get
                Return ResourceManager.GetString("T7746", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7747() As String
            Get
                Return ResourceManager.GetString("T7747", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7748() As String
            Get
                Return ResourceManager.GetString("T7748", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7749() As String
            Get
                Return ResourceManager.GetString("T7749", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T775() As String
            Get
                Return ResourceManager.GetString("T775", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7750() As String
            Get
                Return ResourceManager.GetString("T7750", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7751() As String
            Get
                Return ResourceManager.GetString("T7751", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7752() As String
            Get
                Return ResourceManager.GetString("T7752", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7753() As String
            Get
                Return ResourceManager.GetString("T7753", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7754() As String
            Get
                Return ResourceManager.GetString("T7754", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7755() As String
            Get
                Return ResourceManager.GetString("T7755", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7756() As String
            Get
                Return ResourceManager.GetString("T7756", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7757() As String
            Get
                Return ResourceManager.GetString("T7757", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7758() As String
            Get
                Return ResourceManager.GetString("T7758", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7759() As String
            Get
                Return ResourceManager.GetString("T7759", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T776() As String
            Get
                Return ResourceManager.GetString("T776", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7760() As String
            Get
                Return ResourceManager.GetString("T7760", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7761() As String
            Get
                Return ResourceManager.GetString("T7761", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7762() As String
            Get
                Return ResourceManager.GetString("T7762", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7763() As String
            Get
                Return ResourceManager.GetString("T7763", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7764() As String
            Get
                Return ResourceManager.GetString("T7764", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7765() As String
            Get
                Return ResourceManager.GetString("T7765", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7766() As String
            Get
                Return ResourceManager.GetString("T7766", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7767() As String
            Get
                Return ResourceManager.GetString("T7767", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7768() As String
            Get
                Return ResourceManager.GetString("T7768", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7769() As String
            Get
                Return ResourceManager.GetString("T7769", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T777() As String
            Get
                Return ResourceManager.GetString("T777", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7770() As String
            Get
                Return ResourceManager.GetString("T7770", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7771() As String
            Get
                Return ResourceManager.GetString("T7771", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7772() As String
            Get
                Return ResourceManager.GetString("T7772", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7773() As String
            Get
                Return ResourceManager.GetString("T7773", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7774() As String
            Get
                Return ResourceManager.GetString("T7774", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7775() As String
            Get
                Return ResourceManager.GetString("T7775", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7776() As String
            Get
                Return ResourceManager.GetString("T7776", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7777() As String
            Get
                Return ResourceManager.GetString("T7777", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7778() As String
            Get
                Return ResourceManager.GetString("T7778", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7779() As String
            Get
                Return ResourceManager.GetString("T7779", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T778() As String
            Get
                Return ResourceManager.GetString("T778", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7780() As String
            Get
                Return ResourceManager.GetString("T7780", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7781() As String
            Get
                Return ResourceManager.GetString("T7781", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7782() As String
            Get
                Return ResourceManager.GetString("T7782", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7783() As String
            Get
                Return ResourceManager.GetString("T7783", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7784() As String
            Get
                Return ResourceManager.GetString("T7784", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7785() As String
            Get
                Return ResourceManager.GetString("T7785", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7786() As String
            Get
                Return ResourceManager.GetString("T7786", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7787() As String
            Get
                Return ResourceManager.GetString("T7787", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7788() As String
            Get
                Return ResourceManager.GetString("T7788", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7789() As String
            Get
                Return ResourceManager.GetString("T7789", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T779() As String
            Get
                Return ResourceManager.GetString("T779", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7790() As String
            Get
                Return ResourceManager.GetString("T7790", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7791() As String
            Get
                Return ResourceManager.GetString("T7791", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7792() As String
            Get
                Return ResourceManager.GetString("T7792", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7793() As String
            Get
                Return ResourceManager.GetString("T7793", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7794() As String
            Get
                Return ResourceManager.GetString("T7794", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7795() As String
            Get
                Return ResourceManager.GetString("T7795", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7796() As String
            Get
                Return ResourceManager.GetString("T7796", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7797() As String
            Get
                Return ResourceManager.GetString("T7797", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7798() As String
            Get
                Return ResourceManager.GetString("T7798", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7799() As String
            Get
                Return ResourceManager.GetString("T7799", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T78() As String
            Get
                Return ResourceManager.GetString("T78", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T780() As String
            Get
                Return ResourceManager.GetString("T780", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7800() As String
            Get
                Return ResourceManager.GetString("T7800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7801() As String
            Get
                Return ResourceManager.GetString("T7801", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7802() As String
            Get
                Return ResourceManager.GetString("T7802", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7803() As String
            Get
                Return ResourceManager.GetString("T7803", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7804() As String
            Get
                Return ResourceManager.GetString("T7804", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7805() As String
            Get
                Return ResourceManager.GetString("T7805", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7806() As String
            Get
                Return ResourceManager.GetString("T7806", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7807() As String
            Get
                Return ResourceManager.GetString("T7807", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7808() As String
            Get
                Return ResourceManager.GetString("T7808", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7809() As String
            Get
                Return ResourceManager.GetString("T7809", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T781() As String
            Get
                Return ResourceManager.GetString("T781", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7810() As String
            Get
                Return ResourceManager.GetString("T7810", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7811() As String
            Get
                Return ResourceManager.GetString("T7811", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7812() As String
            Get
                Return ResourceManager.GetString("T7812", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7813() As String
            Get
                Return ResourceManager.GetString("T7813", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7814() As String
            Get
                Return ResourceManager.GetString("T7814", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7815() As String
            Get
                Return ResourceManager.GetString("T7815", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7816() As String
            Get
                Return ResourceManager.GetString("T7816", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7817() As String
            Get
                Return ResourceManager.GetString("T7817", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7818() As String
            Get
                Return ResourceManager.GetString("T7818", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7819() As String
            Get
                Return ResourceManager.GetString("T7819", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T782() As String
            Get
                Return ResourceManager.GetString("T782", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7820() As String
            Get
                Return ResourceManager.GetString("T7820", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7821() As String
            Get
                Return ResourceManager.GetString("T7821", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7822() As String
            Get
                Return ResourceManager.GetString("T7822", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7823() As String
            Get
                Return ResourceManager.GetString("T7823", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7824() As String
            Get
                Return ResourceManager.GetString("T7824", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7825() As String
            Get
                Return ResourceManager.GetString("T7825", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7826() As String
            Get
                Return ResourceManager.GetString("T7826", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7827() As String
            Get
                Return ResourceManager.GetString("T7827", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7828() As String
            Get
                Return ResourceManager.GetString("T7828", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7829() As String
            Get
                Return ResourceManager.GetString("T7829", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T783() As String
            Get
                Return ResourceManager.GetString("T783", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7830() As String
            Get
                Return ResourceManager.GetString("T7830", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7831() As String
            Get
                Return ResourceManager.GetString("T7831", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7832() As String
            Get
                Return ResourceManager.GetString("T7832", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7833() As String
            Get
                Return ResourceManager.GetString("T7833", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7834() As String
            Get
                Return ResourceManager.GetString("T7834", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7835() As String
            Get
                Return ResourceManager.GetString("T7835", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7836() As String
            Get
                Return ResourceManager.GetString("T7836", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7837() As String
            Get
                Return ResourceManager.GetString("T7837", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7838() As String
            Get
                Return ResourceManager.GetString("T7838", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7839() As String
            Get
                Return ResourceManager.GetString("T7839", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T784() As String
            Get
                Return ResourceManager.GetString("T784", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7840() As String
            Get
                Return ResourceManager.GetString("T7840", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7841() As String
            Get
                Return ResourceManager.GetString("T7841", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7842() As String
            Get
                Return ResourceManager.GetString("T7842", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7843() As String
            Get
                Return ResourceManager.GetString("T7843", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7844() As String
            Get
                Return ResourceManager.GetString("T7844", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7845() As String
            Get
                Return ResourceManager.GetString("T7845", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7846() As String
            Get
                Return ResourceManager.GetString("T7846", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7847() As String
            Get
                Return ResourceManager.GetString("T7847", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7848() As String
            Get
                Return ResourceManager.GetString("T7848", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7849() As String
            Get
                Return ResourceManager.GetString("T7849", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T785() As String
            Get
                Return ResourceManager.GetString("T785", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7850() As String
            Get
                Return ResourceManager.GetString("T7850", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7851() As String
            Get
                Return ResourceManager.GetString("T7851", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7852() As String
            Get
                Return ResourceManager.GetString("T7852", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7853() As String
            Get
                Return ResourceManager.GetString("T7853", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7854() As String
            Get
                Return ResourceManager.GetString("T7854", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7855() As String
            Get
                Return ResourceManager.GetString("T7855", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7856() As String
            Get
                Return ResourceManager.GetString("T7856", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7857() As String
            Get
                Return ResourceManager.GetString("T7857", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7858() As String
            Get
                Return ResourceManager.GetString("T7858", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7859() As String
            Get
                Return ResourceManager.GetString("T7859", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T786() As String
            Get
                Return ResourceManager.GetString("T786", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7860() As String
            Get
                Return ResourceManager.GetString("T7860", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7861() As String
            Get
                Return ResourceManager.GetString("T7861", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7862() As String
            Get
                Return ResourceManager.GetString("T7862", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7863() As String
            Get
                Return ResourceManager.GetString("T7863", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7864() As String
            Get
                Return ResourceManager.GetString("T7864", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7865() As String
            Get
                Return ResourceManager.GetString("T7865", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7866() As String
            Get
                Return ResourceManager.GetString("T7866", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7867() As String
            Get
                Return ResourceManager.GetString("T7867", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7868() As String
            Get
                Return ResourceManager.GetString("T7868", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7869() As String
            Get
                Return ResourceManager.GetString("T7869", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T787() As String
            Get
                Return ResourceManager.GetString("T787", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7870() As String
            Get
                Return ResourceManager.GetString("T7870", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7871() As String
            Get
                Return ResourceManager.GetString("T7871", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7872() As String
            Get
                Return ResourceManager.GetString("T7872", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7873() As String
            Get
                Return ResourceManager.GetString("T7873", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7874() As String
            Get
                Return ResourceManager.GetString("T7874", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7875() As String
            Get
                Return ResourceManager.GetString("T7875", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7876() As String
            Get
                Return ResourceManager.GetString("T7876", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7877() As String
            Get
                Return ResourceManager.GetString("T7877", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7878() As String
            Get
                Return ResourceManager.GetString("T7878", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7879() As String
            Get
                Return ResourceManager.GetString("T7879", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T788() As String
            Get
                Return ResourceManager.GetString("T788", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7880() As String
            Get
                Return ResourceManager.GetString("T7880", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7881() As String
            Get
                Return ResourceManager.GetString("T7881", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7882() As String
            Get
                Return ResourceManager.GetString("T7882", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7883() As String
            Get
                Return ResourceManager.GetString("T7883", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7884() As String
            Get
                Return ResourceManager.GetString("T7884", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7885() As String
            Get
                Return ResourceManager.GetString("T7885", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7886() As String
            Get
                Return ResourceManager.GetString("T7886", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7887() As String
            Get
                Return ResourceManager.GetString("T7887", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7888() As String
            Get
                Return ResourceManager.GetString("T7888", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7889() As String
            Get
                Return ResourceManager.GetString("T7889", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T789() As String
            Get
                Return ResourceManager.GetString("T789", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7890() As String
            Get
                Return ResourceManager.GetString("T7890", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7891() As String
            Get
                Return ResourceManager.GetString("T7891", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7892() As String
            Get
                Return ResourceManager.GetString("T7892", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7893() As String
            Get
                Return ResourceManager.GetString("T7893", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7894() As String
            Get
                Return ResourceManager.GetString("T7894", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7895() As String
            Get
                Return ResourceManager.GetString("T7895", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7896() As String
            Get
                Return ResourceManager.GetString("T7896", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7897() As String
            Get
                Return ResourceManager.GetString("T7897", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7898() As String
            Get
                Return ResourceManager.GetString("T7898", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7899() As String
            Get
                Return ResourceManager.GetString("T7899", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T79() As String
            Get
                Return ResourceManager.GetString("T79", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T790() As String
            Get
                Return ResourceManager.GetString("T790", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7900() As String
            Get
                Return ResourceManager.GetString("T7900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7901() As String
            Get
                Return ResourceManager.GetString("T7901", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7902() As String
            Get
                Return ResourceManager.GetString("T7902", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7903() As String
            Get
                Return ResourceManager.GetString("T7903", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7904() As String
            Get
                Return ResourceManager.GetString("T7904", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7905() As String
            Get
                Return ResourceManager.GetString("T7905", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7906() As String
            Get
                Return ResourceManager.GetString("T7906", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7907() As String
            Get
                Return ResourceManager.GetString("T7907", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7908() As String
            Get
                Return ResourceManager.GetString("T7908", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7909() As String
            Get
                Return ResourceManager.GetString("T7909", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T791() As String
            Get
                Return ResourceManager.GetString("T791", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7910() As String
            Get
                Return ResourceManager.GetString("T7910", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7911() As String
            Get
                Return ResourceManager.GetString("T7911", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7912() As String
            Get
                Return ResourceManager.GetString("T7912", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7913() As String
            Get
                Return ResourceManager.GetString("T7913", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7914() As String
            Get
                Return ResourceManager.GetString("T7914", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7915() As String
            Get
                Return ResourceManager.GetString("T7915", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7916() As String
            Get
                Return ResourceManager.GetString("T7916", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7917() As String
            Get
                Return ResourceManager.GetString("T7917", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7918() As String
            Get
                Return ResourceManager.GetString("T7918", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7919() As String
            Get
                Return ResourceManager.GetString("T7919", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T792() As String
            Get
                Return ResourceManager.GetString("T792", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7920() As String
            Get
                Return ResourceManager.GetString("T7920", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7921() As String
            Get
                Return ResourceManager.GetString("T7921", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7922() As String
            Get
                Return ResourceManager.GetString("T7922", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7923() As String
            Get
                Return ResourceManager.GetString("T7923", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7924() As String
            Get
                Return ResourceManager.GetString("T7924", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7925() As String
            Get
                Return ResourceManager.GetString("T7925", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7926() As String
            Get
                Return ResourceManager.GetString("T7926", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7927() As String
            Get
                Return ResourceManager.GetString("T7927", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7928() As String
            Get
                Return ResourceManager.GetString("T7928", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7929() As String
            Get
                Return ResourceManager.GetString("T7929", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T793() As String
            Get
                Return ResourceManager.GetString("T793", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7930() As String
            Get
                Return ResourceManager.GetString("T7930", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7931() As String
            Get
                Return ResourceManager.GetString("T7931", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7932() As String
            Get
                Return ResourceManager.GetString("T7932", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7933() As String
            Get
                Return ResourceManager.GetString("T7933", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7934() As String
            Get
                Return ResourceManager.GetString("T7934", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7935() As String
            Get
                Return ResourceManager.GetString("T7935", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7936() As String
            Get
                Return ResourceManager.GetString("T7936", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7937() As String
            Get
                Return ResourceManager.GetString("T7937", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7938() As String
            Get
                Return ResourceManager.GetString("T7938", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7939() As String
            Get
                Return ResourceManager.GetString("T7939", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T794() As String
            Get
                Return ResourceManager.GetString("T794", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7940() As String
            Get
                Return ResourceManager.GetString("T7940", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7941() As String
            Get
                Return ResourceManager.GetString("T7941", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7942() As String
            Get
                Return ResourceManager.GetString("T7942", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7943() As String
            Get
                Return ResourceManager.GetString("T7943", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7944() As String
            Get
                Return ResourceManager.GetString("T7944", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7945() As String
            Get
                Return ResourceManager.GetString("T7945", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7946() As String
            Get
                Return ResourceManager.GetString("T7946", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7947() As String
            Get
                Return ResourceManager.GetString("T7947", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7948() As String
            Get
                Return ResourceManager.GetString("T7948", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7949() As String
            Get
                Return ResourceManager.GetString("T7949", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T795() As String
            Get
                Return ResourceManager.GetString("T795", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7950() As String
            Get
                Return ResourceManager.GetString("T7950", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7951() As String
            Get
                Return ResourceManager.GetString("T7951", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7952() As String
            Get
                Return ResourceManager.GetString("T7952", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7953() As String
            Get
                Return ResourceManager.GetString("T7953", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7954() As String
            Get
                Return ResourceManager.GetString("T7954", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7955() As String
            Get
                Return ResourceManager.GetString("T7955", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7956() As String
            Get
                Return ResourceManager.GetString("T7956", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7957() As String
            Get
                Return ResourceManager.GetString("T7957", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7958() As String
            Get
                Return ResourceManager.GetString("T7958", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7959() As String
            Get
                Return ResourceManager.GetString("T7959", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T796() As String
            Get
                Return ResourceManager.GetString("T796", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7960() As String
            Get
                Return ResourceManager.GetString("T7960", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7961() As String
            Get
                Return ResourceManager.GetString("T7961", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7962() As String
            Get
                Return ResourceManager.GetString("T7962", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7963() As String
            Get
                Return ResourceManager.GetString("T7963", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7964() As String
            Get
                Return ResourceManager.GetString("T7964", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7965() As String
            Get
                Return ResourceManager.GetString("T7965", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7966() As String
            Get
                Return ResourceManager.GetString("T7966", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7967() As String
            Get
                Return ResourceManager.GetString("T7967", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7968() As String
            Get
                Return ResourceManager.GetString("T7968", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7969() As String
            Get
                Return ResourceManager.GetString("T7969", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T797() As String
            Get
                Return ResourceManager.GetString("T797", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7970() As String
            Get
                Return ResourceManager.GetString("T7970", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7971() As String
            Get
                Return ResourceManager.GetString("T7971", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7972() As String
            Get
                Return ResourceManager.GetString("T7972", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7973() As String
            Get
                Return ResourceManager.GetString("T7973", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7974() As String
            Get
                Return ResourceManager.GetString("T7974", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7975() As String
            Get
                Return ResourceManager.GetString("T7975", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7976() As String
            Get
                Return ResourceManager.GetString("T7976", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7977() As String
            Get
                Return ResourceManager.GetString("T7977", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7978() As String
            Get
                Return ResourceManager.GetString("T7978", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T7979() As String
            Get
                Return ResourceManager.GetString("T7979", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca el valor localizado de una cadena.
        '''</summary>
        Friend Shared ReadOnly Property T798() As String
            Get
                Return ResourceManager.GetString("T798", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
