Namespace My.Resources
    
    Partial Friend Class ResIdioma
        
        Friend Shared ReadOnly Property T8502() As String
            Get
                Return ResourceManager.GetString("T8502", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8503() As String
            Get
                Return ResourceManager.GetString("T8503", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8504() As String
            Get
                Return ResourceManager.GetString("T8504", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8505() As String
            Get
                Return ResourceManager.GetString("T8505", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8506() As String
            Get
                Return ResourceManager.GetString("T8506", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8507() As String
            Get
                Return ResourceManager.GetString("T8507", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8508() As String
            Get
                Return ResourceManager.GetString("T8508", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8509() As String
            Get
                Return ResourceManager.GetString("T8509", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T851() As String
            Get
                Return ResourceManager.GetString("T851", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8510() As String
            Get
                Return ResourceManager.GetString("T8510", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8511() As String
            Get
                Return ResourceManager.GetString("T8511", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8512() As String
            Get
                Return ResourceManager.GetString("T8512", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8513() As String
            Get
                Return ResourceManager.GetString("T8513", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8514() As String
            Get
                Return ResourceManager.GetString("T8514", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8515() As String
            Get
                Return ResourceManager.GetString("T8515", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8516() As String
            Get
                Return ResourceManager.GetString("T8516", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8517() As String
            Get
                Return ResourceManager.GetString("T8517", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8518() As String
            Get
                Return ResourceManager.GetString("T8518", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8519() As String
            Get
                Return ResourceManager.GetString("T8519", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T852() As String
            Get
                Return ResourceManager.GetString("T852", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8521() As String
            Get
                Return ResourceManager.GetString("T8521", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8522() As String
            Get
                Return ResourceManager.GetString("T8522", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8523() As String
            Get
                Return ResourceManager.GetString("T8523", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8524() As String
            Get
                Return ResourceManager.GetString("T8524", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8525() As String
            Get
                Return ResourceManager.GetString("T8525", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8526() As String
            Get
                Return ResourceManager.GetString("T8526", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8527() As String
            Get
                Return ResourceManager.GetString("T8527", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8528() As String
            Get
                Return ResourceManager.GetString("T8528", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8529() As String
            Get
                Return ResourceManager.GetString("T8529", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T853() As String
            Get
                Return ResourceManager.GetString("T853", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8530() As String
            Get
                Return ResourceManager.GetString("T8530", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8531() As String
            Get
                Return ResourceManager.GetString("T8531", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8532() As String
            Get
                Return ResourceManager.GetString("T8532", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8533() As String
            Get
                Return ResourceManager.GetString("T8533", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8534() As String
            Get
                Return ResourceManager.GetString("T8534", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8535() As String
            Get
                Return ResourceManager.GetString("T8535", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8536() As String
            Get
                Return ResourceManager.GetString("T8536", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8537() As String
            Get
                Return ResourceManager.GetString("T8537", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8538() As String
            Get
                Return ResourceManager.GetString("T8538", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8539() As String
            Get
                Return ResourceManager.GetString("T8539", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T854() As String
            Get
                Return ResourceManager.GetString("T854", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8540() As String
            Get
                Return ResourceManager.GetString("T8540", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8541() As String
            Get
                Return ResourceManager.GetString("T8541", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8543() As String
            Get
                Return ResourceManager.GetString("T8543", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8544() As String
            Get
                Return ResourceManager.GetString("T8544", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8545() As String
            Get
                Return ResourceManager.GetString("T8545", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8546() As String
            Get
                Return ResourceManager.GetString("T8546", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8547() As String
            Get
                Return ResourceManager.GetString("T8547", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8548() As String
            Get
                Return ResourceManager.GetString("T8548", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8549() As String
            Get
                Return ResourceManager.GetString("T8549", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T855() As String
            Get
                Return ResourceManager.GetString("T855", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8550() As String
            Get
                Return ResourceManager.GetString("T8550", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8551() As String
            Get
                Return ResourceManager.GetString("T8551", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8552() As String
            Get
                Return ResourceManager.GetString("T8552", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8553() As String
            Get
                Return ResourceManager.GetString("T8553", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8554() As String
            Get
                Return ResourceManager.GetString("T8554", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8555() As String
            Get
                Return ResourceManager.GetString("T8555", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8556() As String
            Get
                Return ResourceManager.GetString("T8556", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8557() As String
            Get
                Return ResourceManager.GetString("T8557", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8558() As String
            Get
                Return ResourceManager.GetString("T8558", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8559() As String
            Get
                Return ResourceManager.GetString("T8559", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T856() As String
            Get
                Return ResourceManager.GetString("T856", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8560() As String
            Get
                Return ResourceManager.GetString("T8560", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8561() As String
            Get
                Return ResourceManager.GetString("T8561", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8562() As String
            Get
                Return ResourceManager.GetString("T8562", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8563() As String
            Get
                Return ResourceManager.GetString("T8563", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8564() As String
            Get
                Return ResourceManager.GetString("T8564", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8565() As String
            Get
                Return ResourceManager.GetString("T8565", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8566() As String
            Get
                Return ResourceManager.GetString("T8566", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8567() As String
            Get
                Return ResourceManager.GetString("T8567", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8568() As String
            Get
                Return ResourceManager.GetString("T8568", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8569() As String
            Get
                Return ResourceManager.GetString("T8569", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T857() As String
            Get
                Return ResourceManager.GetString("T857", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8570() As String
            Get
                Return ResourceManager.GetString("T8570", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8571() As String
            Get
                Return ResourceManager.GetString("T8571", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8572() As String
            Get
                Return ResourceManager.GetString("T8572", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8573() As String
            Get
                Return ResourceManager.GetString("T8573", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8574() As String
            Get
                Return ResourceManager.GetString("T8574", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8575() As String
            Get
                Return ResourceManager.GetString("T8575", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8576() As String
            Get
                Return ResourceManager.GetString("T8576", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8577() As String
            Get
                Return ResourceManager.GetString("T8577", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8578() As String
            Get
                Return ResourceManager.GetString("T8578", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8579() As String
            Get
                Return ResourceManager.GetString("T8579", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T858() As String
            Get
                Return ResourceManager.GetString("T858", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8580() As String
            Get
                Return ResourceManager.GetString("T8580", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8581() As String
            Get
                Return ResourceManager.GetString("T8581", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8582() As String
            Get
                Return ResourceManager.GetString("T8582", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8583() As String
            Get
                Return ResourceManager.GetString("T8583", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8584() As String
            Get
                Return ResourceManager.GetString("T8584", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8585() As String
            Get
                Return ResourceManager.GetString("T8585", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8586() As String
            Get
                Return ResourceManager.GetString("T8586", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8587() As String
            Get
                Return ResourceManager.GetString("T8587", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8588() As String
            Get
                Return ResourceManager.GetString("T8588", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8589() As String
            Get
                Return ResourceManager.GetString("T8589", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T859() As String
            Get
                Return ResourceManager.GetString("T859", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8590() As String
            Get
                Return ResourceManager.GetString("T8590", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8591() As String
            Get
                Return ResourceManager.GetString("T8591", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8592() As String
            Get
                Return ResourceManager.GetString("T8592", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8593() As String
            Get
                Return ResourceManager.GetString("T8593", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8594() As String
            Get
                Return ResourceManager.GetString("T8594", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8595() As String
            Get
                Return ResourceManager.GetString("T8595", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8596() As String
            Get
                Return ResourceManager.GetString("T8596", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8597() As String
            Get
                Return ResourceManager.GetString("T8597", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8598() As String
            Get
                Return ResourceManager.GetString("T8598", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8599() As String
            Get
                Return ResourceManager.GetString("T8599", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T86() As String
            Get
                Return ResourceManager.GetString("T86", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T860() As String
            Get
                Return ResourceManager.GetString("T860", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8600() As String
            Get
                Return ResourceManager.GetString("T8600", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8601() As String
            Get
                Return ResourceManager.GetString("T8601", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8602() As String
            Get
                Return ResourceManager.GetString("T8602", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8603() As String
            Get
                Return ResourceManager.GetString("T8603", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8604() As String
            Get
                Return ResourceManager.GetString("T8604", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8605() As String
            Get
                Return ResourceManager.GetString("T8605", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8606() As String
            Get
                Return ResourceManager.GetString("T8606", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8607() As String
            Get
                Return ResourceManager.GetString("T8607", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8608() As String
            Get
                Return ResourceManager.GetString("T8608", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8609() As String
            Get
                Return ResourceManager.GetString("T8609", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T861() As String
            Get
                Return ResourceManager.GetString("T861", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8610() As String
            Get
                Return ResourceManager.GetString("T8610", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8611() As String
            Get
                Return ResourceManager.GetString("T8611", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8612() As String
            Get
                Return ResourceManager.GetString("T8612", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8613() As String
            Get
                Return ResourceManager.GetString("T8613", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8614() As String
            Get
                Return ResourceManager.GetString("T8614", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8615() As String
            Get
                Return ResourceManager.GetString("T8615", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8616() As String
            Get
                Return ResourceManager.GetString("T8616", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8617() As String
            Get
                Return ResourceManager.GetString("T8617", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8618() As String
            Get
                Return ResourceManager.GetString("T8618", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8619() As String
            Get
                Return ResourceManager.GetString("T8619", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T862() As String
            Get
                Return ResourceManager.GetString("T862", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8620() As String
            Get
                Return ResourceManager.GetString("T8620", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8621() As String
            Get
                Return ResourceManager.GetString("T8621", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8622() As String
            Get
                Return ResourceManager.GetString("T8622", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8623() As String
            Get
                Return ResourceManager.GetString("T8623", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8624() As String
            Get
                Return ResourceManager.GetString("T8624", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8625() As String
            Get
                Return ResourceManager.GetString("T8625", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8626() As String
            Get
                Return ResourceManager.GetString("T8626", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8627() As String
            Get
                Return ResourceManager.GetString("T8627", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8628() As String
            Get
                Return ResourceManager.GetString("T8628", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8629() As String
            Get
                Return ResourceManager.GetString("T8629", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T863() As String
            Get
                Return ResourceManager.GetString("T863", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8630() As String
            Get
                Return ResourceManager.GetString("T8630", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8631() As String
            Get
                Return ResourceManager.GetString("T8631", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8632() As String
            Get
                Return ResourceManager.GetString("T8632", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8633() As String
            Get
                Return ResourceManager.GetString("T8633", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8634() As String
            Get
                Return ResourceManager.GetString("T8634", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8635() As String
            Get
                Return ResourceManager.GetString("T8635", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8636() As String
            Get
                Return ResourceManager.GetString("T8636", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8637() As String
            Get
                Return ResourceManager.GetString("T8637", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8638() As String
            Get
                Return ResourceManager.GetString("T8638", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8639() As String
            Get
                Return ResourceManager.GetString("T8639", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T864() As String
            Get
                Return ResourceManager.GetString("T864", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8640() As String
            Get
                Return ResourceManager.GetString("T8640", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8641() As String
            Get
                Return ResourceManager.GetString("T8641", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8642() As String
            Get
                Return ResourceManager.GetString("T8642", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8643() As String
            Get
                Return ResourceManager.GetString("T8643", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8644() As String
            Get
                Return ResourceManager.GetString("T8644", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8645() As String
            Get
                Return ResourceManager.GetString("T8645", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8646() As String
            Get
                Return ResourceManager.GetString("T8646", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8647() As String
            Get
                Return ResourceManager.GetString("T8647", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8648() As String
            Get
                Return ResourceManager.GetString("T8648", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8649() As String
            Get
                Return ResourceManager.GetString("T8649", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T865() As String
            Get
                Return ResourceManager.GetString("T865", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8650() As String
            Get
                Return ResourceManager.GetString("T8650", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8651() As String
            Get
                Return ResourceManager.GetString("T8651", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8652() As String
            Get
                Return ResourceManager.GetString("T8652", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8653() As String
            Get
                Return ResourceManager.GetString("T8653", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8654() As String
            Get
                Return ResourceManager.GetString("T8654", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8655() As String
            Get
                Return ResourceManager.GetString("T8655", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8656() As String
            Get
                Return ResourceManager.GetString("T8656", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8657() As String
            Get
                Return ResourceManager.GetString("T8657", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8658() As String
            Get
                Return ResourceManager.GetString("T8658", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8659() As String
            Get
                Return ResourceManager.GetString("T8659", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T866() As String
            Get
                Return ResourceManager.GetString("T866", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8660() As String
            Get
                Return ResourceManager.GetString("T8660", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8661() As String
            Get
                Return ResourceManager.GetString("T8661", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8662() As String
            Get
                Return ResourceManager.GetString("T8662", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8663() As String
            Get
                Return ResourceManager.GetString("T8663", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8664() As String
            Get
                Return ResourceManager.GetString("T8664", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8665() As String
            Get
                Return ResourceManager.GetString("T8665", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8666() As String
            Get
                Return ResourceManager.GetString("T8666", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8667() As String
            Get
                Return ResourceManager.GetString("T8667", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8668() As String
            Get
                Return ResourceManager.GetString("T8668", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8669() As String
            Get
                Return ResourceManager.GetString("T8669", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T867() As String
            Get
                Return ResourceManager.GetString("T867", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8670() As String
            Get
                Return ResourceManager.GetString("T8670", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8671() As String
            Get
                Return ResourceManager.GetString("T8671", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8672() As String
            Get
                Return ResourceManager.GetString("T8672", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8673() As String
            Get
                Return ResourceManager.GetString("T8673", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8674() As String
            Get
                Return ResourceManager.GetString("T8674", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8675() As String
            Get
                Return ResourceManager.GetString("T8675", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8676() As String
            Get
                Return ResourceManager.GetString("T8676", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8677() As String
            Get
                Return ResourceManager.GetString("T8677", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8678() As String
            Get
                Return ResourceManager.GetString("T8678", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8679() As String
            Get
                Return ResourceManager.GetString("T8679", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T868() As String
            Get
                Return ResourceManager.GetString("T868", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8680() As String
            Get
                Return ResourceManager.GetString("T8680", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8681() As String
            Get
                Return ResourceManager.GetString("T8681", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8682() As String
            Get
                Return ResourceManager.GetString("T8682", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8683() As String
            Get
                Return ResourceManager.GetString("T8683", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8684() As String
            Get
                Return ResourceManager.GetString("T8684", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8685() As String
            Get
                Return ResourceManager.GetString("T8685", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8686() As String
            Get
                Return ResourceManager.GetString("T8686", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8687() As String
            Get
                Return ResourceManager.GetString("T8687", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8688() As String
            Get
                Return ResourceManager.GetString("T8688", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8689() As String
            Get
                Return ResourceManager.GetString("T8689", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T869() As String
            Get
                Return ResourceManager.GetString("T869", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8690() As String
            Get
                Return ResourceManager.GetString("T8690", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8691() As String
            Get
                Return ResourceManager.GetString("T8691", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8692() As String
            Get
                Return ResourceManager.GetString("T8692", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8693() As String
            Get
                Return ResourceManager.GetString("T8693", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8694() As String
            Get
                Return ResourceManager.GetString("T8694", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8695() As String
            Get
                Return ResourceManager.GetString("T8695", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8696() As String
            Get
                Return ResourceManager.GetString("T8696", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8697() As String
            Get
                Return ResourceManager.GetString("T8697", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8698() As String
            Get
                Return ResourceManager.GetString("T8698", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8699() As String
            Get
                Return ResourceManager.GetString("T8699", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T87() As String
            Get
                Return ResourceManager.GetString("T87", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T870() As String
            Get
                Return ResourceManager.GetString("T870", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8700() As String
            Get
                Return ResourceManager.GetString("T8700", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8701() As String
            Get
                Return ResourceManager.GetString("T8701", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8702() As String
            Get
                Return ResourceManager.GetString("T8702", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8703() As String
            Get
                Return ResourceManager.GetString("T8703", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8704() As String
            Get
                Return ResourceManager.GetString("T8704", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8705() As String
            Get
                Return ResourceManager.GetString("T8705", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8706() As String
            Get
                Return ResourceManager.GetString("T8706", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8707() As String
            Get
                Return ResourceManager.GetString("T8707", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8708() As String
            Get
                Return ResourceManager.GetString("T8708", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8709() As String
            Get
                Return ResourceManager.GetString("T8709", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T871() As String
            Get
                Return ResourceManager.GetString("T871", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8710() As String
            Get
                Return ResourceManager.GetString("T8710", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8711() As String
            Get
                Return ResourceManager.GetString("T8711", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8712() As String
            Get
                Return ResourceManager.GetString("T8712", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8713() As String
            Get
                Return ResourceManager.GetString("T8713", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8714() As String
            Get
                Return ResourceManager.GetString("T8714", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8715() As String
            Get
                Return ResourceManager.GetString("T8715", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8716() As String
            Get
                Return ResourceManager.GetString("T8716", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8717() As String
            Get
                Return ResourceManager.GetString("T8717", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8718() As String
            Get
                Return ResourceManager.GetString("T8718", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8719() As String
            Get
                Return ResourceManager.GetString("T8719", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T872() As String
            Get
                Return ResourceManager.GetString("T872", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8720() As String
            Get
                Return ResourceManager.GetString("T8720", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8721() As String
            Get
                Return ResourceManager.GetString("T8721", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8722() As String
            Get
                Return ResourceManager.GetString("T8722", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8723() As String
            Get
                Return ResourceManager.GetString("T8723", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8724() As String
            Get
                Return ResourceManager.GetString("T8724", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8725() As String
            Get
                Return ResourceManager.GetString("T8725", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8726() As String
            Get
                Return ResourceManager.GetString("T8726", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8727() As String
            Get
                Return ResourceManager.GetString("T8727", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8728() As String
            Get
                Return ResourceManager.GetString("T8728", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8729() As String
            Get
                Return ResourceManager.GetString("T8729", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T873() As String
            Get
                Return ResourceManager.GetString("T873", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8730() As String
            Get
                Return ResourceManager.GetString("T8730", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8731() As String
            Get
                Return ResourceManager.GetString("T8731", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8732() As String
            Get
                Return ResourceManager.GetString("T8732", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8733() As String
            Get
                Return ResourceManager.GetString("T8733", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8734() As String
            Get
                Return ResourceManager.GetString("T8734", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8735() As String
            Get
                Return ResourceManager.GetString("T8735", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8736() As String
            Get
                Return ResourceManager.GetString("T8736", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8737() As String
            Get
                Return ResourceManager.GetString("T8737", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8738() As String
            Get
                Return ResourceManager.GetString("T8738", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8739() As String
            Get
                Return ResourceManager.GetString("T8739", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T874() As String
            Get
                Return ResourceManager.GetString("T874", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8740() As String
            Get
                Return ResourceManager.GetString("T8740", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8741() As String
            Get
                Return ResourceManager.GetString("T8741", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8742() As String
            Get
                Return ResourceManager.GetString("T8742", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8743() As String
            Get
                Return ResourceManager.GetString("T8743", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8744() As String
            Get
                Return ResourceManager.GetString("T8744", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8745() As String
            Get
                Return ResourceManager.GetString("T8745", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8746() As String
            Get
                Return ResourceManager.GetString("T8746", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8747() As String
            Get
                Return ResourceManager.GetString("T8747", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8748() As String
            Get
                Return ResourceManager.GetString("T8748", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8749() As String
            Get
                Return ResourceManager.GetString("T8749", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T875() As String
            Get
                Return ResourceManager.GetString("T875", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8750() As String
            Get
                Return ResourceManager.GetString("T8750", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8751() As String
            Get
                Return ResourceManager.GetString("T8751", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8752() As String
            Get
                Return ResourceManager.GetString("T8752", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8753() As String
            Get
                Return ResourceManager.GetString("T8753", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8754() As String
            Get
                Return ResourceManager.GetString("T8754", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8755() As String
            Get
                Return ResourceManager.GetString("T8755", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8756() As String
            Get
                Return ResourceManager.GetString("T8756", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8757() As String
            Get
                Return ResourceManager.GetString("T8757", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8758() As String
            Get
                Return ResourceManager.GetString("T8758", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8759() As String
            Get
                Return ResourceManager.GetString("T8759", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T876() As String
            Get
                Return ResourceManager.GetString("T876", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8760() As String
            Get
                Return ResourceManager.GetString("T8760", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8761() As String
            Get
                Return ResourceManager.GetString("T8761", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8762() As String
            Get
                Return ResourceManager.GetString("T8762", resourceCulture)
            End Get
        End Property
        
    End Class
End Namespace
