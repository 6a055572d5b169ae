Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Class ResIdioma
        
        Friend Shared ReadOnly Property T8763() As String
            Get
                Return ResourceManager.GetString("T8763", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8764() As String
            Get
                Return ResourceManager.GetString("T8764", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8765() As String
            Get
                Return ResourceManager.GetString("T8765", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8766() As String
            Get
                Return ResourceManager.GetString("T8766", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8767() As String
            Get
                Return ResourceManager.GetString("T8767", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8768() As String
            Get
                Return ResourceManager.GetString("T8768", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8769() As String
            Get
                Return ResourceManager.GetString("T8769", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T877() As String
            Get
                Return ResourceManager.GetString("T877", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8770() As String
            Get
                Return ResourceManager.GetString("T8770", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8771() As String
            Get
                Return ResourceManager.GetString("T8771", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8772() As String
            Get
                Return ResourceManager.GetString("T8772", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8773() As String
            Get
                Return ResourceManager.GetString("T8773", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8774() As String
            Get
                Return ResourceManager.GetString("T8774", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8775() As String
            Get
                Return ResourceManager.GetString("T8775", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8776() As String
            Get
                Return ResourceManager.GetString("T8776", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8777() As String
            Get
                Return ResourceManager.GetString("T8777", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8778() As String
            Get
                Return ResourceManager.GetString("T8778", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8779() As String
            Get
                Return ResourceManager.GetString("T8779", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T878() As String
            Get
                Return ResourceManager.GetString("T878", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8780() As String
            Get
                Return ResourceManager.GetString("T8780", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8781() As String
            Get
                Return ResourceManager.GetString("T8781", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8782() As String
            Get
                Return ResourceManager.GetString("T8782", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8783() As String
            Get
                Return ResourceManager.GetString("T8783", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8784() As String
            Get
                Return ResourceManager.GetString("T8784", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8785() As String
            Get
                Return ResourceManager.GetString("T8785", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8786() As String
            Get
                Return ResourceManager.GetString("T8786", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8787() As String
            Get
                Return ResourceManager.GetString("T8787", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8788() As String
            Get
                Return ResourceManager.GetString("T8788", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8789() As String
            Get
                Return ResourceManager.GetString("T8789", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T879() As String
            Get
                Return ResourceManager.GetString("T879", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8790() As String
            Get
                Return ResourceManager.GetString("T8790", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8791() As String
            Get
                Return ResourceManager.GetString("T8791", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8792() As String
            Get
                Return ResourceManager.GetString("T8792", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8793() As String
            Get
                Return ResourceManager.GetString("T8793", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8794() As String
            Get
                Return ResourceManager.GetString("T8794", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8795() As String
            Get
                Return ResourceManager.GetString("T8795", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8796() As String
            Get
                Return ResourceManager.GetString("T8796", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8797() As String
            Get
                Return ResourceManager.GetString("T8797", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8798() As String
            Get
                Return ResourceManager.GetString("T8798", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8799() As String
            Get
                Return ResourceManager.GetString("T8799", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T88() As String
            Get
                Return ResourceManager.GetString("T88", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T880() As String
            Get
                Return ResourceManager.GetString("T880", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8800() As String
            Get
                Return ResourceManager.GetString("T8800", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8801() As String
            Get
                Return ResourceManager.GetString("T8801", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8802() As String
            Get
                Return ResourceManager.GetString("T8802", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8803() As String
            Get
                Return ResourceManager.GetString("T8803", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8804() As String
            Get
                Return ResourceManager.GetString("T8804", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8805() As String
            Get
                Return ResourceManager.GetString("T8805", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8806() As String
            Get
                Return ResourceManager.GetString("T8806", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8807() As String
            Get
                Return ResourceManager.GetString("T8807", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8808() As String
            Get
                Return ResourceManager.GetString("T8808", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8809() As String
            Get
                Return ResourceManager.GetString("T8809", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T881() As String
            Get
                Return ResourceManager.GetString("T881", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8810() As String
            Get
                Return ResourceManager.GetString("T8810", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8811() As String
            Get
                Return ResourceManager.GetString("T8811", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8812() As String
            Get
                Return ResourceManager.GetString("T8812", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8813() As String
            Get
                Return ResourceManager.GetString("T8813", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8814() As String
            Get
                Return ResourceManager.GetString("T8814", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8815() As String
            Get
                Return ResourceManager.GetString("T8815", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8816() As String
            Get
                Return ResourceManager.GetString("T8816", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8817() As String
            Get
                Return ResourceManager.GetString("T8817", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8818() As String
            Get
                Return ResourceManager.GetString("T8818", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8819() As String
            Get
                Return ResourceManager.GetString("T8819", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T882() As String
            Get
                Return ResourceManager.GetString("T882", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8820() As String
            Get
                Return ResourceManager.GetString("T8820", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8821() As String
            Get
                Return ResourceManager.GetString("T8821", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8822() As String
            Get
                Return ResourceManager.GetString("T8822", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8823() As String
            Get
                Return ResourceManager.GetString("T8823", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8824() As String
            Get
                Return ResourceManager.GetString("T8824", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8825() As String
            Get
                Return ResourceManager.GetString("T8825", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8826() As String
            Get
                Return ResourceManager.GetString("T8826", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8827() As String
            Get
                Return ResourceManager.GetString("T8827", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8828() As String
            Get
                Return ResourceManager.GetString("T8828", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8829() As String
            Get
                Return ResourceManager.GetString("T8829", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T883() As String
            Get
                Return ResourceManager.GetString("T883", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8830() As String
            Get
                Return ResourceManager.GetString("T8830", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8831() As String
            Get
                Return ResourceManager.GetString("T8831", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8832() As String
            Get
                Return ResourceManager.GetString("T8832", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8833() As String
            Get
                Return ResourceManager.GetString("T8833", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8834() As String
            Get
                Return ResourceManager.GetString("T8834", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8835() As String
            Get
                Return ResourceManager.GetString("T8835", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8836() As String
            Get
                Return ResourceManager.GetString("T8836", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8837() As String
            Get
                Return ResourceManager.GetString("T8837", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8838() As String
            Get
                Return ResourceManager.GetString("T8838", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8839() As String
            Get
                Return ResourceManager.GetString("T8839", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T884() As String
            Get
                Return ResourceManager.GetString("T884", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8840() As String
            Get
                Return ResourceManager.GetString("T8840", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8841() As String
            Get
                Return ResourceManager.GetString("T8841", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8842() As String
            Get
                Return ResourceManager.GetString("T8842", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8843() As String
            Get
                Return ResourceManager.GetString("T8843", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8844() As String
            Get
                Return ResourceManager.GetString("T8844", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8845() As String
            Get
                Return ResourceManager.GetString("T8845", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8846() As String
            Get
                Return ResourceManager.GetString("T8846", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8847() As String
            Get
                Return ResourceManager.GetString("T8847", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8848() As String
            Get
                Return ResourceManager.GetString("T8848", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8849() As String
            Get
                Return ResourceManager.GetString("T8849", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T885() As String
            Get
                Return ResourceManager.GetString("T885", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8850() As String
            Get
                Return ResourceManager.GetString("T8850", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8851() As String
            Get
                Return ResourceManager.GetString("T8851", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8852() As String
            Get
                Return ResourceManager.GetString("T8852", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8853() As String
            Get
                Return ResourceManager.GetString("T8853", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8854() As String
            Get
                Return ResourceManager.GetString("T8854", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8855() As String
            Get
                Return ResourceManager.GetString("T8855", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8856() As String
            Get
                Return ResourceManager.GetString("T8856", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8857() As String
            Get
                Return ResourceManager.GetString("T8857", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8858() As String
            Get
                Return ResourceManager.GetString("T8858", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8859() As String
            Get
                Return ResourceManager.GetString("T8859", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T886() As String
            Get
                Return ResourceManager.GetString("T886", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8860() As String
            Get
                Return ResourceManager.GetString("T8860", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8861() As String
            Get
                Return ResourceManager.GetString("T8861", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8862() As String
            Get
                Return ResourceManager.GetString("T8862", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8863() As String
            Get
                Return ResourceManager.GetString("T8863", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8864() As String
            Get
                Return ResourceManager.GetString("T8864", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8865() As String
            Get
                Return ResourceManager.GetString("T8865", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8866() As String
            Get
                Return ResourceManager.GetString("T8866", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8867() As String
            Get
                Return ResourceManager.GetString("T8867", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8868() As String
            Get
                Return ResourceManager.GetString("T8868", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8869() As String
            Get
                Return ResourceManager.GetString("T8869", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T887() As String
            Get
                Return ResourceManager.GetString("T887", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8870() As String
            Get
                Return ResourceManager.GetString("T8870", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8871() As String
            Get
                Return ResourceManager.GetString("T8871", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8872() As String
            Get
                Return ResourceManager.GetString("T8872", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8873() As String
            Get
                Return ResourceManager.GetString("T8873", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8874() As String
            Get
                Return ResourceManager.GetString("T8874", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8875() As String
            Get
                Return ResourceManager.GetString("T8875", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8876() As String
            Get
                Return ResourceManager.GetString("T8876", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8877() As String
            Get
                Return ResourceManager.GetString("T8877", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8878() As String
            Get
                Return ResourceManager.GetString("T8878", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8879() As String
            Get
                Return ResourceManager.GetString("T8879", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T888() As String
            Get
                Return ResourceManager.GetString("T888", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8880() As String
            Get
                Return ResourceManager.GetString("T8880", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8881() As String
            Get
                Return ResourceManager.GetString("T8881", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8882() As String
            Get
                Return ResourceManager.GetString("T8882", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8883() As String
            Get
                Return ResourceManager.GetString("T8883", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8884() As String
            Get
                Return ResourceManager.GetString("T8884", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8885() As String
            Get
                Return ResourceManager.GetString("T8885", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8886() As String
            Get
                Return ResourceManager.GetString("T8886", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8887() As String
            Get
                Return ResourceManager.GetString("T8887", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8888() As String
            Get
                Return ResourceManager.GetString("T8888", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8889() As String
            Get
                Return ResourceManager.GetString("T8889", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T889() As String
            Get
                Return ResourceManager.GetString("T889", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8890() As String
            Get
                Return ResourceManager.GetString("T8890", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8891() As String
            Get
                Return ResourceManager.GetString("T8891", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8892() As String
            Get
                Return ResourceManager.GetString("T8892", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8893() As String
            Get
                Return ResourceManager.GetString("T8893", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8894() As String
            Get
                Return ResourceManager.GetString("T8894", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8895() As String
            Get
                Return ResourceManager.GetString("T8895", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8896() As String
            Get
                Return ResourceManager.GetString("T8896", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8897() As String
            Get
                Return ResourceManager.GetString("T8897", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8898() As String
            Get
                Return ResourceManager.GetString("T8898", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8899() As String
            Get
                Return ResourceManager.GetString("T8899", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T89() As String
            Get
                Return ResourceManager.GetString("T89", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T890() As String
            Get
                Return ResourceManager.GetString("T890", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8900() As String
            Get
                Return ResourceManager.GetString("T8900", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8901() As String
            Get
                Return ResourceManager.GetString("T8901", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8902() As String
            Get
                Return ResourceManager.GetString("T8902", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8903() As String
            Get
                Return ResourceManager.GetString("T8903", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8904() As String
            Get
                Return ResourceManager.GetString("T8904", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8905() As String
            Get
                Return ResourceManager.GetString("T8905", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8906() As String
            Get
                Return ResourceManager.GetString("T8906", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8907() As String
            Get
                Return ResourceManager.GetString("T8907", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8908() As String
            Get
                Return ResourceManager.GetString("T8908", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8909() As String
            Get
                Return ResourceManager.GetString("T8909", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T891() As String
            Get
                Return ResourceManager.GetString("T891", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8910() As String
            Get
                Return ResourceManager.GetString("T8910", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8911() As String
            Get
                Return ResourceManager.GetString("T8911", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8912() As String
            Get
                Return ResourceManager.GetString("T8912", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8913() As String
            Get
                Return ResourceManager.GetString("T8913", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8914() As String
            Get
                Return ResourceManager.GetString("T8914", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8915() As String
            Get
                Return ResourceManager.GetString("T8915", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8916() As String
            Get
                Return ResourceManager.GetString("T8916", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8917() As String
            Get
                Return ResourceManager.GetString("T8917", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8918() As String
            Get
                Return ResourceManager.GetString("T8918", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8919() As String
            Get
                Return ResourceManager.GetString("T8919", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T892() As String
            Get
                Return ResourceManager.GetString("T892", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8920() As String
            Get
                Return ResourceManager.GetString("T8920", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8921() As String
            Get
                Return ResourceManager.GetString("T8921", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8922() As String
            Get
                Return ResourceManager.GetString("T8922", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8923() As String
            Get
                Return ResourceManager.GetString("T8923", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8924() As String
            Get
                Return ResourceManager.GetString("T8924", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8925() As String
            Get
                Return ResourceManager.GetString("T8925", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8926() As String
            Get
                Return ResourceManager.GetString("T8926", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8927() As String
            Get
                Return ResourceManager.GetString("T8927", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8928() As String
            Get
                Return ResourceManager.GetString("T8928", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8929() As String
            Get
                Return ResourceManager.GetString("T8929", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T893() As String
            Get
                Return ResourceManager.GetString("T893", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8930() As String
            Get
                Return ResourceManager.GetString("T8930", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8931() As String
            Get
                Return ResourceManager.GetString("T8931", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8932() As String
            Get
                Return ResourceManager.GetString("T8932", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8933() As String
            Get
                Return ResourceManager.GetString("T8933", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8934() As String
            Get
                Return ResourceManager.GetString("T8934", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8935() As String
            Get
                Return ResourceManager.GetString("T8935", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8936() As String
            Get
                Return ResourceManager.GetString("T8936", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8937() As String
            Get
                Return ResourceManager.GetString("T8937", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8938() As String
            Get
                Return ResourceManager.GetString("T8938", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8939() As String
            Get
                Return ResourceManager.GetString("T8939", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T894() As String
            Get
                Return ResourceManager.GetString("T894", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8940() As String
            Get
                Return ResourceManager.GetString("T8940", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8941() As String
            Get
                Return ResourceManager.GetString("T8941", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8942() As String
            Get
                Return ResourceManager.GetString("T8942", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8943() As String
            Get
                Return ResourceManager.GetString("T8943", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8944() As String
            Get
                Return ResourceManager.GetString("T8944", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8945() As String
            Get
                Return ResourceManager.GetString("T8945", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8946() As String
            Get
                Return ResourceManager.GetString("T8946", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8947() As String
            Get
                Return ResourceManager.GetString("T8947", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8948() As String
            Get
                Return ResourceManager.GetString("T8948", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8949() As String
            Get
                Return ResourceManager.GetString("T8949", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T895() As String
            Get
                Return ResourceManager.GetString("T895", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8950() As String
            Get
                Return ResourceManager.GetString("T8950", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8951() As String
            Get
                Return ResourceManager.GetString("T8951", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8952() As String
            Get
                Return ResourceManager.GetString("T8952", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8953() As String
            Get
                Return ResourceManager.GetString("T8953", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8954() As String
            Get
                Return ResourceManager.GetString("T8954", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8955() As String
            Get
                Return ResourceManager.GetString("T8955", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8956() As String
            Get
                Return ResourceManager.GetString("T8956", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8957() As String
            Get
                Return ResourceManager.GetString("T8957", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8958() As String
            Get
                Return ResourceManager.GetString("T8958", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8959() As String
            Get
                Return ResourceManager.GetString("T8959", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T896() As String
            Get
                Return ResourceManager.GetString("T896", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8960() As String
            Get
                Return ResourceManager.GetString("T8960", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8961() As String
            Get
                Return ResourceManager.GetString("T8961", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8962() As String
            Get
                Return ResourceManager.GetString("T8962", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8963() As String
            Get
                Return ResourceManager.GetString("T8963", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8964() As String
            Get
                Return ResourceManager.GetString("T8964", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8965() As String
            Get
                Return ResourceManager.GetString("T8965", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8966() As String
            Get
                Return ResourceManager.GetString("T8966", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8967() As String
            Get
                Return ResourceManager.GetString("T8967", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8968() As String
            Get
                Return ResourceManager.GetString("T8968", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8969() As String
            Get
                Return ResourceManager.GetString("T8969", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T897() As String
            Get
                Return ResourceManager.GetString("T897", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8970() As String
            Get
                Return ResourceManager.GetString("T8970", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8971() As String
            Get
                Return ResourceManager.GetString("T8971", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8972() As String
            Get
                Return ResourceManager.GetString("T8972", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8973() As String
            Get
                Return ResourceManager.GetString("T8973", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8974() As String
            Get
                Return ResourceManager.GetString("T8974", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8975() As String
            Get
                Return ResourceManager.GetString("T8975", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8976() As String
            Get
                Return ResourceManager.GetString("T8976", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8977() As String
            Get
                Return ResourceManager.GetString("T8977", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8978() As String
            Get
                Return ResourceManager.GetString("T8978", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8979() As String
            Get
                Return ResourceManager.GetString("T8979", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T898() As String
            Get
                Return ResourceManager.GetString("T898", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8980() As String
            Get
                Return ResourceManager.GetString("T8980", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8981() As String
            Get
                Return ResourceManager.GetString("T8981", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8982() As String
            Get
                Return ResourceManager.GetString("T8982", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8983() As String
            Get
                Return ResourceManager.GetString("T8983", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8984() As String
            Get
                Return ResourceManager.GetString("T8984", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8985() As String
            Get
                Return ResourceManager.GetString("T8985", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8986() As String
            Get
                Return ResourceManager.GetString("T8986", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8987() As String
            Get
                Return ResourceManager.GetString("T8987", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8988() As String
            Get
                Return ResourceManager.GetString("T8988", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8989() As String
            Get
                Return ResourceManager.GetString("T8989", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T899() As String
            Get
                Return ResourceManager.GetString("T899", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8990() As String
            Get
                Return ResourceManager.GetString("T8990", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8991() As String
            Get
                Return ResourceManager.GetString("T8991", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8992() As String
            Get
                Return ResourceManager.GetString("T8992", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8993() As String
            Get
                Return ResourceManager.GetString("T8993", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8994() As String
            Get
                Return ResourceManager.GetString("T8994", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8995() As String
            Get
                Return ResourceManager.GetString("T8995", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8996() As String
            Get
                Return ResourceManager.GetString("T8996", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8997() As String
            Get
                Return ResourceManager.GetString("T8997", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8998() As String
            Get
                Return ResourceManager.GetString("T8998", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T8999() As String
            Get
                Return ResourceManager.GetString("T8999", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9() As String
            Get
                Return ResourceManager.GetString("T9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T90() As String
            Get
                Return ResourceManager.GetString("T90", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T900() As String
            Get
                Return ResourceManager.GetString("T900", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9000() As String
            Get
                Return ResourceManager.GetString("T9000", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9001() As String
            Get
                Return ResourceManager.GetString("T9001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9002() As String
            Get
                Return ResourceManager.GetString("T9002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9003() As String
            Get
                Return ResourceManager.GetString("T9003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9004() As String
            Get
                Return ResourceManager.GetString("T9004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9005() As String
            Get
                Return ResourceManager.GetString("T9005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9006() As String
            Get
                Return ResourceManager.GetString("T9006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9007() As String
            Get
                Return ResourceManager.GetString("T9007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9008() As String
            Get
                Return ResourceManager.GetString("T9008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9009() As String
            Get
                Return ResourceManager.GetString("T9009", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T901() As String
            Get
                Return ResourceManager.GetString("T901", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9010() As String
            Get
                Return ResourceManager.GetString("T9010", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9011() As String
            Get
                Return ResourceManager.GetString("T9011", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9012() As String
            Get
                Return ResourceManager.GetString("T9012", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9013() As String
            Get
                Return ResourceManager.GetString("T9013", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9014() As String
            Get
                Return ResourceManager.GetString("T9014", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9015() As String
            Get
                Return ResourceManager.GetString("T9015", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9016() As String
            Get
                Return ResourceManager.GetString("T9016", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9017() As String
            Get
                Return ResourceManager.GetString("T9017", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9018() As String
            Get
                Return ResourceManager.GetString("T9018", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T9019() As String
            Get
                Return ResourceManager.GetString("T9019", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T902() As String
            Get
                Return ResourceManager.GetString("T902", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
