Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Class ResIdioma
        
        Friend Shared ReadOnly Property T9544() As String
            Get
                Return ResourceManager.GetString("T9544", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9545() As String
            Get
                Return ResourceManager.GetString("T9545", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9546() As String
            Get
                Return ResourceManager.GetString("T9546", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9547() As String
            Get
                Return ResourceManager.GetString("T9547", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9548() As String
            Get
                Return ResourceManager.GetString("T9548", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9549() As String
            Get
                Return ResourceManager.GetString("T9549", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T955() As String
            Get
                Return ResourceManager.GetString("T955", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9550() As String
            Get
                Return ResourceManager.GetString("T9550", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9551() As String
            Get
                Return ResourceManager.GetString("T9551", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9552() As String
            Get
                Return ResourceManager.GetString("T9552", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9553() As String
            Get
                Return ResourceManager.GetString("T9553", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9554() As String
            Get
                Return ResourceManager.GetString("T9554", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9555() As String
            Get
                Return ResourceManager.GetString("T9555", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9556() As String
            Get
                Return ResourceManager.GetString("T9556", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9557() As String
            Get
                Return ResourceManager.GetString("T9557", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9558() As String
            Get
                Return ResourceManager.GetString("T9558", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9559() As String
            Get
                Return ResourceManager.GetString("T9559", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T956() As String
            Get
                Return ResourceManager.GetString("T956", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9560() As String
            Get
                Return ResourceManager.GetString("T9560", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9561() As String
            Get
                Return ResourceManager.GetString("T9561", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9562() As String
            Get
                Return ResourceManager.GetString("T9562", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9563() As String
            Get
                Return ResourceManager.GetString("T9563", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9564() As String
            Get
                Return ResourceManager.GetString("T9564", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9565() As String
            Get
                Return ResourceManager.GetString("T9565", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9566() As String
            Get
                Return ResourceManager.GetString("T9566", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9567() As String
            Get
                Return ResourceManager.GetString("T9567", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9568() As String
            Get
                Return ResourceManager.GetString("T9568", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9569() As String
            Get
                Return ResourceManager.GetString("T9569", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T957() As String
            Get
                Return ResourceManager.GetString("T957", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9570() As String
            Get
                Return ResourceManager.GetString("T9570", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9571() As String
            Get
                Return ResourceManager.GetString("T9571", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9572() As String
            Get
                Return ResourceManager.GetString("T9572", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9573() As String
            Get
                Return ResourceManager.GetString("T9573", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9574() As String
            Get
                Return ResourceManager.GetString("T9574", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9575() As String
            Get
                Return ResourceManager.GetString("T9575", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9576() As String
            Get
                Return ResourceManager.GetString("T9576", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9577() As String
            Get
                Return ResourceManager.GetString("T9577", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9578() As String
            Get
                Return ResourceManager.GetString("T9578", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9579() As String
            Get
                Return ResourceManager.GetString("T9579", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T958() As String
            Get
                Return ResourceManager.GetString("T958", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9580() As String
            Get
                Return ResourceManager.GetString("T9580", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9581() As String
            Get
                Return ResourceManager.GetString("T9581", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9582() As String
            Get
                Return ResourceManager.GetString("T9582", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9583() As String
            Get
                Return ResourceManager.GetString("T9583", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9584() As String
            Get
                Return ResourceManager.GetString("T9584", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9585() As String
            Get
                Return ResourceManager.GetString("T9585", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9586() As String
            Get
                Return ResourceManager.GetString("T9586", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9587() As String
            Get
                Return ResourceManager.GetString("T9587", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9588() As String
            Get
                Return ResourceManager.GetString("T9588", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9589() As String
            Get
                Return ResourceManager.GetString("T9589", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T959() As String
            Get
                Return ResourceManager.GetString("T959", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9590() As String
            Get
                Return ResourceManager.GetString("T9590", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9591() As String
            Get
                Return ResourceManager.GetString("T9591", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9592() As String
            Get
                Return ResourceManager.GetString("T9592", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9593() As String
            Get
                Return ResourceManager.GetString("T9593", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9594() As String
            Get
                Return ResourceManager.GetString("T9594", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9595() As String
            Get
                Return ResourceManager.GetString("T9595", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9596() As String
            Get
                Return ResourceManager.GetString("T9596", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9597() As String
            Get
                Return ResourceManager.GetString("T9597", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9598() As String
            Get
                Return ResourceManager.GetString("T9598", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9599() As String
            Get
                Return ResourceManager.GetString("T9599", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T96() As String
            Get
                Return ResourceManager.GetString("T96", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T960() As String
            Get
                Return ResourceManager.GetString("T960", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9600() As String
            Get
                Return ResourceManager.GetString("T9600", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9601() As String
            Get
                Return ResourceManager.GetString("T9601", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9602() As String
            Get
                Return ResourceManager.GetString("T9602", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9603() As String
            Get
                Return ResourceManager.GetString("T9603", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9604() As String
            Get
                Return ResourceManager.GetString("T9604", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9605() As String
            Get
                Return ResourceManager.GetString("T9605", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9606() As String
            Get
                Return ResourceManager.GetString("T9606", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9607() As String
            Get
                Return ResourceManager.GetString("T9607", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9608() As String
            Get
                Return ResourceManager.GetString("T9608", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9609() As String
            Get
                Return ResourceManager.GetString("T9609", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T961() As String
            Get
                Return ResourceManager.GetString("T961", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9610() As String
            Get
                Return ResourceManager.GetString("T9610", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9611() As String
            Get
                Return ResourceManager.GetString("T9611", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9612() As String
            Get
                Return ResourceManager.GetString("T9612", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9613() As String
            Get
                Return ResourceManager.GetString("T9613", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9614() As String
            Get
                Return ResourceManager.GetString("T9614", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9615() As String
            Get
                Return ResourceManager.GetString("T9615", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9616() As String
            Get
                Return ResourceManager.GetString("T9616", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9617() As String
            Get
                Return ResourceManager.GetString("T9617", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9618() As String
            Get
                Return ResourceManager.GetString("T9618", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9619() As String
            Get
                Return ResourceManager.GetString("T9619", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T962() As String
            Get
                Return ResourceManager.GetString("T962", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9620() As String
            Get
                Return ResourceManager.GetString("T9620", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9621() As String
            Get
                Return ResourceManager.GetString("T9621", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9622() As String
            Get
                Return ResourceManager.GetString("T9622", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9623() As String
            Get
                Return ResourceManager.GetString("T9623", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9624() As String
            Get
                Return ResourceManager.GetString("T9624", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9625() As String
            Get
                Return ResourceManager.GetString("T9625", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9626() As String
            Get
                Return ResourceManager.GetString("T9626", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9627() As String
            Get
                Return ResourceManager.GetString("T9627", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9628() As String
            Get
                Return ResourceManager.GetString("T9628", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9629() As String
            Get
                Return ResourceManager.GetString("T9629", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T963() As String
            Get
                Return ResourceManager.GetString("T963", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9630() As String
            Get
                Return ResourceManager.GetString("T9630", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9631() As String
            Get
                Return ResourceManager.GetString("T9631", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9632() As String
            Get
                Return ResourceManager.GetString("T9632", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9633() As String
            Get
                Return ResourceManager.GetString("T9633", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9634() As String
            Get
                Return ResourceManager.GetString("T9634", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9635() As String
            Get
                Return ResourceManager.GetString("T9635", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9636() As String
            Get
                Return ResourceManager.GetString("T9636", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9637() As String
            Get
                Return ResourceManager.GetString("T9637", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9638() As String
            Get
                Return ResourceManager.GetString("T9638", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9639() As String
            Get
                Return ResourceManager.GetString("T9639", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T964() As String
            Get
                Return ResourceManager.GetString("T964", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9640() As String
            Get
                Return ResourceManager.GetString("T9640", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9641() As String
            Get
                Return ResourceManager.GetString("T9641", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9642() As String
            Get
                Return ResourceManager.GetString("T9642", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9643() As String
            Get
                Return ResourceManager.GetString("T9643", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9644() As String
            Get
                Return ResourceManager.GetString("T9644", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9645() As String
            Get
                Return ResourceManager.GetString("T9645", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9646() As String
            Get
                Return ResourceManager.GetString("T9646", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9647() As String
            Get
                Return ResourceManager.GetString("T9647", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9648() As String
            Get
                Return ResourceManager.GetString("T9648", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9649() As String
            Get
                Return ResourceManager.GetString("T9649", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T965() As String
            Get
                Return ResourceManager.GetString("T965", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9650() As String
            Get
                Return ResourceManager.GetString("T9650", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9651() As String
            Get
                Return ResourceManager.GetString("T9651", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9652() As String
            Get
                Return ResourceManager.GetString("T9652", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9653() As String
            Get
                Return ResourceManager.GetString("T9653", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9654() As String
            Get
                Return ResourceManager.GetString("T9654", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9655() As String
            Get
                Return ResourceManager.GetString("T9655", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9656() As String
            Get
                Return ResourceManager.GetString("T9656", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9657() As String
            Get
                Return ResourceManager.GetString("T9657", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9658() As String
            Get
                Return ResourceManager.GetString("T9658", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9659() As String
            Get
                Return ResourceManager.GetString("T9659", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T966() As String
            Get
                Return ResourceManager.GetString("T966", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9660() As String
            Get
                Return ResourceManager.GetString("T9660", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9661() As String
            Get
                Return ResourceManager.GetString("T9661", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9662() As String
            Get
                Return ResourceManager.GetString("T9662", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9663() As String
            Get
                Return ResourceManager.GetString("T9663", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9664() As String
            Get
                Return ResourceManager.GetString("T9664", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9665() As String
            Get
                Return ResourceManager.GetString("T9665", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9666() As String
            Get
                Return ResourceManager.GetString("T9666", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9667() As String
            Get
                Return ResourceManager.GetString("T9667", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9668() As String
            Get
                Return ResourceManager.GetString("T9668", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9669() As String
            Get
                Return ResourceManager.GetString("T9669", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T967() As String
            Get
                Return ResourceManager.GetString("T967", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9670() As String
            Get
                Return ResourceManager.GetString("T9670", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9671() As String
            Get
                Return ResourceManager.GetString("T9671", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9672() As String
            Get
                Return ResourceManager.GetString("T9672", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9673() As String
            Get
                Return ResourceManager.GetString("T9673", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9674() As String
            Get
                Return ResourceManager.GetString("T9674", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9675() As String
            Get
                Return ResourceManager.GetString("T9675", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9676() As String
            Get
                Return ResourceManager.GetString("T9676", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9677() As String
            Get
                Return ResourceManager.GetString("T9677", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9678() As String
            Get
                Return ResourceManager.GetString("T9678", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9679() As String
            Get
                Return ResourceManager.GetString("T9679", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T968() As String
            Get
                Return ResourceManager.GetString("T968", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9680() As String
            Get
                Return ResourceManager.GetString("T9680", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9681() As String
            Get
                Return ResourceManager.GetString("T9681", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9682() As String
            Get
                Return ResourceManager.GetString("T9682", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9683() As String
            Get
                Return ResourceManager.GetString("T9683", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9684() As String
            Get
                Return ResourceManager.GetString("T9684", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9685() As String
            Get
                Return ResourceManager.GetString("T9685", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9686() As String
            Get
                Return ResourceManager.GetString("T9686", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9687() As String
            Get
                Return ResourceManager.GetString("T9687", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9688() As String
            Get
                Return ResourceManager.GetString("T9688", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9689() As String
            Get
                Return ResourceManager.GetString("T9689", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T969() As String
            Get
                Return ResourceManager.GetString("T969", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9690() As String
            Get
                Return ResourceManager.GetString("T9690", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9691() As String
            Get
                Return ResourceManager.GetString("T9691", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9692() As String
            Get
                Return ResourceManager.GetString("T9692", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9693() As String
            Get
                Return ResourceManager.GetString("T9693", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9694() As String
            Get
                Return ResourceManager.GetString("T9694", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9695() As String
            Get
                Return ResourceManager.GetString("T9695", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9696() As String
            Get
                Return ResourceManager.GetString("T9696", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9697() As String
            Get
                Return ResourceManager.GetString("T9697", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9698() As String
            Get
                Return ResourceManager.GetString("T9698", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9699() As String
            Get
                Return ResourceManager.GetString("T9699", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T97() As String
            Get
                Return ResourceManager.GetString("T97", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T970() As String
            Get
                Return ResourceManager.GetString("T970", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9700() As String
            Get
                Return ResourceManager.GetString("T9700", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9701() As String
            Get
                Return ResourceManager.GetString("T9701", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9702() As String
            Get
                Return ResourceManager.GetString("T9702", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9703() As String
            Get
                Return ResourceManager.GetString("T9703", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9704() As String
            Get
                Return ResourceManager.GetString("T9704", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9705() As String
            Get
                Return ResourceManager.GetString("T9705", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9706() As String
            Get
                Return ResourceManager.GetString("T9706", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9707() As String
            Get
                Return ResourceManager.GetString("T9707", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9708() As String
            Get
                Return ResourceManager.GetString("T9708", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9709() As String
            Get
                Return ResourceManager.GetString("T9709", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T971() As String
            Get
                Return ResourceManager.GetString("T971", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9710() As String
            Get
                Return ResourceManager.GetString("T9710", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9711() As String
            Get
                Return ResourceManager.GetString("T9711", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9712() As String
            Get
                Return ResourceManager.GetString("T9712", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9713() As String
            Get
                Return ResourceManager.GetString("T9713", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9714() As String
            Get
                Return ResourceManager.GetString("T9714", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9715() As String
            Get
                Return ResourceManager.GetString("T9715", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9716() As String
            Get
                Return ResourceManager.GetString("T9716", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9717() As String
            Get
                Return ResourceManager.GetString("T9717", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9718() As String
            Get
                Return ResourceManager.GetString("T9718", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9719() As String
            Get
                Return ResourceManager.GetString("T9719", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T972() As String
            Get
                Return ResourceManager.GetString("T972", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9720() As String
            Get
                Return ResourceManager.GetString("T9720", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9721() As String
            Get
                Return ResourceManager.GetString("T9721", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9722() As String
            Get
                Return ResourceManager.GetString("T9722", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9723() As String
            Get
                Return ResourceManager.GetString("T9723", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9724() As String
            Get
                Return ResourceManager.GetString("T9724", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9725() As String
            Get
                Return ResourceManager.GetString("T9725", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9726() As String
            Get
                Return ResourceManager.GetString("T9726", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9727() As String
            Get
                Return ResourceManager.GetString("T9727", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9728() As String
            Get
                Return ResourceManager.GetString("T9728", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9729() As String
            Get
                Return ResourceManager.GetString("T9729", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T973() As String
            Get
                Return ResourceManager.GetString("T973", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9730() As String
            Get
                Return ResourceManager.GetString("T9730", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9731() As String
            Get
                Return ResourceManager.GetString("T9731", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9732() As String
            Get
                Return ResourceManager.GetString("T9732", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9733() As String
            Get
                Return ResourceManager.GetString("T9733", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9734() As String
            Get
                Return ResourceManager.GetString("T9734", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9735() As String
            Get
                Return ResourceManager.GetString("T9735", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9736() As String
            Get
                Return ResourceManager.GetString("T9736", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9737() As String
            Get
                Return ResourceManager.GetString("T9737", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9738() As String
            Get
                Return ResourceManager.GetString("T9738", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9739() As String
            Get
                Return ResourceManager.GetString("T9739", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T974() As String
            Get
                Return ResourceManager.GetString("T974", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9740() As String
            Get
                Return ResourceManager.GetString("T9740", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9741() As String
            Get
                Return ResourceManager.GetString("T9741", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9742() As String
            Get
                Return ResourceManager.GetString("T9742", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9743() As String
            Get
                Return ResourceManager.GetString("T9743", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9744() As String
            Get
                Return ResourceManager.GetString("T9744", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9745() As String
            Get
                Return ResourceManager.GetString("T9745", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9746() As String
            Get
                Return ResourceManager.GetString("T9746", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9747() As String
            Get
                Return ResourceManager.GetString("T9747", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9748() As String
            Get
                Return ResourceManager.GetString("T9748", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9749() As String
            Get
                Return ResourceManager.GetString("T9749", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T975() As String
            Get
                Return ResourceManager.GetString("T975", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9750() As String
            Get
                Return ResourceManager.GetString("T9750", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9751() As String
            Get
                Return ResourceManager.GetString("T9751", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9752() As String
            Get
                Return ResourceManager.GetString("T9752", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9753() As String
            Get
                Return ResourceManager.GetString("T9753", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9754() As String
            Get
                Return ResourceManager.GetString("T9754", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9755() As String
            Get
                Return ResourceManager.GetString("T9755", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9756() As String
            Get
                Return ResourceManager.GetString("T9756", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9757() As String
            Get
                Return ResourceManager.GetString("T9757", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9758() As String
            Get
                Return ResourceManager.GetString("T9758", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9759() As String
            Get
                Return ResourceManager.GetString("T9759", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T976() As String
            Get
                Return ResourceManager.GetString("T976", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9760() As String
            Get
                Return ResourceManager.GetString("T9760", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9761() As String
            Get
                Return ResourceManager.GetString("T9761", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9762() As String
            Get
                Return ResourceManager.GetString("T9762", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9763() As String
            Get
                Return ResourceManager.GetString("T9763", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9764() As String
            Get
                Return ResourceManager.GetString("T9764", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9765() As String
            Get
                Return ResourceManager.GetString("T9765", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9766() As String
            Get
                Return ResourceManager.GetString("T9766", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9767() As String
            Get
                Return ResourceManager.GetString("T9767", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9768() As String
            Get
                Return ResourceManager.GetString("T9768", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9769() As String
            Get
                Return ResourceManager.GetString("T9769", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T977() As String
            Get
                Return ResourceManager.GetString("T977", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9770() As String
            Get
                Return ResourceManager.GetString("T9770", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9771() As String
            Get
                Return ResourceManager.GetString("T9771", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9772() As String
            Get
                Return ResourceManager.GetString("T9772", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9773() As String
            Get
                Return ResourceManager.GetString("T9773", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9774() As String
            Get
                Return ResourceManager.GetString("T9774", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9775() As String
            Get
                Return ResourceManager.GetString("T9775", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9776() As String
            Get
                Return ResourceManager.GetString("T9776", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9777() As String
            Get
                Return ResourceManager.GetString("T9777", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9778() As String
            Get
                Return ResourceManager.GetString("T9778", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9779() As String
            Get
                Return ResourceManager.GetString("T9779", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T978() As String
            Get
                Return ResourceManager.GetString("T978", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9780() As String
            Get
                Return ResourceManager.GetString("T9780", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9781() As String
            Get
                Return ResourceManager.GetString("T9781", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9782() As String
            Get
                Return ResourceManager.GetString("T9782", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9783() As String
            Get
                Return ResourceManager.GetString("T9783", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9784() As String
            Get
                Return ResourceManager.GetString("T9784", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9785() As String
            Get
                Return ResourceManager.GetString("T9785", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9786() As String
            Get
                Return ResourceManager.GetString("T9786", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9787() As String
            Get
                Return ResourceManager.GetString("T9787", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9788() As String
            Get
                Return ResourceManager.GetString("T9788", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9789() As String
            Get
                Return ResourceManager.GetString("T9789", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T979() As String
            Get
                Return ResourceManager.GetString("T979", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9790() As String
            Get
                Return ResourceManager.GetString("T9790", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9791() As String
            Get
                Return ResourceManager.GetString("T9791", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9792() As String
            Get
                Return ResourceManager.GetString("T9792", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9793() As String
            Get
                Return ResourceManager.GetString("T9793", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9794() As String
            Get
                Return ResourceManager.GetString("T9794", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9795() As String
            Get
                Return ResourceManager.GetString("T9795", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9796() As String
            Get
                Return ResourceManager.GetString("T9796", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9797() As String
            Get
                Return ResourceManager.GetString("T9797", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9798() As String
            Get
                Return ResourceManager.GetString("T9798", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9799() As String
            Get
                Return ResourceManager.GetString("T9799", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T980() As String
            Get
                Return ResourceManager.GetString("T980", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9800() As String
            Get
                Return ResourceManager.GetString("T9800", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9801() As String
            Get
                Return ResourceManager.GetString("T9801", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9802() As String
            Get
                Return ResourceManager.GetString("T9802", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
