Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T9803() As String
            Get
                Return ResourceManager.GetString("T9803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9804() As String
            Get
                Return ResourceManager.GetString("T9804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9805() As String
            Get
                Return ResourceManager.GetString("T9805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9806() As String
            Get
                Return ResourceManager.GetString("T9806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9807() As String
            Get
                Return ResourceManager.GetString("T9807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9808() As String
            Get
                Return ResourceManager.GetString("T9808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9809() As String
            Get
                Return ResourceManager.GetString("T9809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T981() As String
            Get
                Return ResourceManager.GetString("T981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9810() As String
            Get
                Return ResourceManager.GetString("T9810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9811() As String
            Get
                Return ResourceManager.GetString("T9811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9812() As String
            Get
                Return ResourceManager.GetString("T9812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9813() As String
            Get
                Return ResourceManager.GetString("T9813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9814() As String
            Get
                Return ResourceManager.GetString("T9814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9815() As String
            Get
                Return ResourceManager.GetString("T9815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9816() As String
            Get
                Return ResourceManager.GetString("T9816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9817() As String
            Get
                Return ResourceManager.GetString("T9817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9818() As String
            Get
                Return ResourceManager.GetString("T9818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9819() As String
            Get
                Return ResourceManager.GetString("T9819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T982() As String
            Get
                Return ResourceManager.GetString("T982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9820() As String
            Get
                Return ResourceManager.GetString("T9820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9821() As String
            Get
                Return ResourceManager.GetString("T9821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9822() As String
            Get
                Return ResourceManager.GetString("T9822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9823() As String
            Get
                Return ResourceManager.GetString("T9823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9824() As String
            Get
                Return ResourceManager.GetString("T9824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9825() As String
            Get
                Return ResourceManager.GetString("T9825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9826() As String
            Get
                Return ResourceManager.GetString("T9826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9827() As String
            Get
                Return ResourceManager.GetString("T9827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9828() As String
            Get
                Return ResourceManager.GetString("T9828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9829() As String
            Get
                Return ResourceManager.GetString("T9829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T983() As String
            Get
                Return ResourceManager.GetString("T983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9830() As String
            Get
                Return ResourceManager.GetString("T9830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9831() As String
            Get
                Return ResourceManager.GetString("T9831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9832() As String
            Get
                Return ResourceManager.GetString("T9832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9833() As String
            Get
                Return ResourceManager.GetString("T9833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9834() As String
            Get
                Return ResourceManager.GetString("T9834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9835() As String
            Get
                Return ResourceManager.GetString("T9835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9836() As String
            Get
                Return ResourceManager.GetString("T9836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9837() As String
            Get
                Return ResourceManager.GetString("T9837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9838() As String
            Get
                Return ResourceManager.GetString("T9838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9839() As String
            Get
                Return ResourceManager.GetString("T9839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T984() As String
            Get
                Return ResourceManager.GetString("T984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9840() As String
            Get
                Return ResourceManager.GetString("T9840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9841() As String
            Get
                Return ResourceManager.GetString("T9841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9842() As String
            Get
                Return ResourceManager.GetString("T9842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9843() As String
            Get
                Return ResourceManager.GetString("T9843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9844() As String
            Get
                Return ResourceManager.GetString("T9844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9845() As String
            Get
                Return ResourceManager.GetString("T9845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9846() As String
            Get
                Return ResourceManager.GetString("T9846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9847() As String
            Get
                Return ResourceManager.GetString("T9847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9848() As String
            Get
                Return ResourceManager.GetString("T9848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9849() As String
            Get
                Return ResourceManager.GetString("T9849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T985() As String
            Get
                Return ResourceManager.GetString("T985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9850() As String
            Get
                Return ResourceManager.GetString("T9850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9851() As String
            Get
                Return ResourceManager.GetString("T9851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9852() As String
            Get
                Return ResourceManager.GetString("T9852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9853() As String
            Get
                Return ResourceManager.GetString("T9853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9854() As String
            Get
                Return ResourceManager.GetString("T9854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9855() As String
            Get
                Return ResourceManager.GetString("T9855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9856() As String
            Get
                Return ResourceManager.GetString("T9856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9857() As String
            Get
                Return ResourceManager.GetString("T9857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9858() As String
            Get
                Return ResourceManager.GetString("T9858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9859() As String
            Get
                Return ResourceManager.GetString("T9859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T986() As String
            Get
                Return ResourceManager.GetString("T986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9860() As String
            Get
                Return ResourceManager.GetString("T9860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9861() As String
            Get
                Return ResourceManager.GetString("T9861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9862() As String
            Get
                Return ResourceManager.GetString("T9862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9863() As String
            Get
                Return ResourceManager.GetString("T9863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9864() As String
            Get
                Return ResourceManager.GetString("T9864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9865() As String
            Get
                Return ResourceManager.GetString("T9865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9866() As String
            Get
                Return ResourceManager.GetString("T9866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9867() As String
            Get
                Return ResourceManager.GetString("T9867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9868() As String
            Get
                Return ResourceManager.GetString("T9868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9869() As String
            Get
                Return ResourceManager.GetString("T9869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T987() As String
            Get
                Return ResourceManager.GetString("T987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9870() As String
            Get
                Return ResourceManager.GetString("T9870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9871() As String
            Get
                Return ResourceManager.GetString("T9871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9872() As String
            Get
                Return ResourceManager.GetString("T9872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9873() As String
            Get
                Return ResourceManager.GetString("T9873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9874() As String
            Get
                Return ResourceManager.GetString("T9874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9875() As String
            Get
                Return ResourceManager.GetString("T9875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9876() As String
            Get
                Return ResourceManager.GetString("T9876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9877() As String
            Get
                Return ResourceManager.GetString("T9877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9878() As String
            Get
                Return ResourceManager.GetString("T9878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9879() As String
            Get
                Return ResourceManager.GetString("T9879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T988() As String
            Get
                Return ResourceManager.GetString("T988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9880() As String
            Get
                Return ResourceManager.GetString("T9880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9881() As String
            Get
                Return ResourceManager.GetString("T9881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9882() As String
            Get
                Return ResourceManager.GetString("T9882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9883() As String
            Get
                Return ResourceManager.GetString("T9883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9884() As String
            Get
                Return ResourceManager.GetString("T9884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9885() As String
            Get
                Return ResourceManager.GetString("T9885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9886() As String
            Get
                Return ResourceManager.GetString("T9886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9887() As String
            Get
                Return ResourceManager.GetString("T9887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9888() As String
            Get
                Return ResourceManager.GetString("T9888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9889() As String
            Get
                Return ResourceManager.GetString("T9889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T989() As String
            Get
                Return ResourceManager.GetString("T989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9890() As String
            Get
                Return ResourceManager.GetString("T9890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9891() As String
            Get
                Return ResourceManager.GetString("T9891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9892() As String
            Get
                Return ResourceManager.GetString("T9892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9893() As String
            Get
                Return ResourceManager.GetString("T9893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9894() As String
            Get
                Return ResourceManager.GetString("T9894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9895() As String
            Get
                Return ResourceManager.GetString("T9895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9896() As String
            Get
                Return ResourceManager.GetString("T9896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9897() As String
            Get
                Return ResourceManager.GetString("T9897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9898() As String
            Get
                Return ResourceManager.GetString("T9898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9899() As String
            Get
                Return ResourceManager.GetString("T9899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T99() As String
            Get
                Return ResourceManager.GetString("T99", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T990() As String
            Get
                Return ResourceManager.GetString("T990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9900() As String
            Get
                Return ResourceManager.GetString("T9900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9901() As String
            Get
                Return ResourceManager.GetString("T9901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9902() As String
            Get
                Return ResourceManager.GetString("T9902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9903() As String
            Get
                Return ResourceManager.GetString("T9903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9904() As String
            Get
                Return ResourceManager.GetString("T9904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9905() As String
            Get
                Return ResourceManager.GetString("T9905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9906() As String
            Get
                Return ResourceManager.GetString("T9906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9907() As String
            Get
                Return ResourceManager.GetString("T9907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9908() As String
            Get
                Return ResourceManager.GetString("T9908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9909() As String
            Get
                Return ResourceManager.GetString("T9909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T991() As String
            Get
                Return ResourceManager.GetString("T991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9910() As String
            Get
                Return ResourceManager.GetString("T9910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9911() As String
            Get
                Return ResourceManager.GetString("T9911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9912() As String
            Get
                Return ResourceManager.GetString("T9912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9913() As String
            Get
                Return ResourceManager.GetString("T9913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9914() As String
            Get
                Return ResourceManager.GetString("T9914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9915() As String
            Get
                Return ResourceManager.GetString("T9915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9916() As String
            Get
                Return ResourceManager.GetString("T9916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9917() As String
            Get
                Return ResourceManager.GetString("T9917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9918() As String
            Get
                Return ResourceManager.GetString("T9918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9919() As String
            Get
                Return ResourceManager.GetString("T9919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T992() As String
            Get
                Return ResourceManager.GetString("T992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9920() As String
            Get
                Return ResourceManager.GetString("T9920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9921() As String
            Get
                Return ResourceManager.GetString("T9921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9922() As String
            Get
                Return ResourceManager.GetString("T9922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9923() As String
            Get
                Return ResourceManager.GetString("T9923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9924() As String
            Get
                Return ResourceManager.GetString("T9924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9925() As String
            Get
                Return ResourceManager.GetString("T9925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9926() As String
            Get
                Return ResourceManager.GetString("T9926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9927() As String
            Get
                Return ResourceManager.GetString("T9927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9928() As String
            Get
                Return ResourceManager.GetString("T9928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9929() As String
            Get
                Return ResourceManager.GetString("T9929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T993() As String
            Get
                Return ResourceManager.GetString("T993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9930() As String
            Get
                Return ResourceManager.GetString("T9930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9931() As String
            Get
                Return ResourceManager.GetString("T9931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9932() As String
            Get
                Return ResourceManager.GetString("T9932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9933() As String
            Get
                Return ResourceManager.GetString("T9933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9934() As String
            Get
                Return ResourceManager.GetString("T9934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9935() As String
            Get
                Return ResourceManager.GetString("T9935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9936() As String
            Get
                Return ResourceManager.GetString("T9936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9937() As String
            Get
                Return ResourceManager.GetString("T9937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9938() As String
            Get
                Return ResourceManager.GetString("T9938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9939() As String
            Get
                Return ResourceManager.GetString("T9939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T994() As String
            Get
                Return ResourceManager.GetString("T994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9940() As String
            Get
                Return ResourceManager.GetString("T9940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9941() As String
            Get
                Return ResourceManager.GetString("T9941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9942() As String
            Get
                Return ResourceManager.GetString("T9942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9943() As String
            Get
                Return ResourceManager.GetString("T9943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9944() As String
            Get
                Return ResourceManager.GetString("T9944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9945() As String
            Get
                Return ResourceManager.GetString("T9945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9946() As String
            Get
                Return ResourceManager.GetString("T9946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9947() As String
            Get
                Return ResourceManager.GetString("T9947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9948() As String
            Get
                Return ResourceManager.GetString("T9948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9949() As String
            Get
                Return ResourceManager.GetString("T9949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T995() As String
            Get
                Return ResourceManager.GetString("T995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9950() As String
            Get
                Return ResourceManager.GetString("T9950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9951() As String
            Get
                Return ResourceManager.GetString("T9951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9952() As String
            Get
                Return ResourceManager.GetString("T9952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9953() As String
            Get
                Return ResourceManager.GetString("T9953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9954() As String
            Get
                Return ResourceManager.GetString("T9954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9955() As String
            Get
                Return ResourceManager.GetString("T9955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9956() As String
            Get
                Return ResourceManager.GetString("T9956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9957() As String
            Get
                Return ResourceManager.GetString("T9957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9958() As String
            Get
                Return ResourceManager.GetString("T9958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9959() As String
            Get
                Return ResourceManager.GetString("T9959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T996() As String
            Get
                Return ResourceManager.GetString("T996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9960() As String
            Get
                Return ResourceManager.GetString("T9960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9961() As String
            Get
                Return ResourceManager.GetString("T9961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9962() As String
            Get
                Return ResourceManager.GetString("T9962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9963() As String
            Get
                Return ResourceManager.GetString("T9963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9964() As String
            Get
                Return ResourceManager.GetString("T9964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9965() As String
            Get
                Return ResourceManager.GetString("T9965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9966() As String
            Get
                Return ResourceManager.GetString("T9966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9967() As String
            Get
                Return ResourceManager.GetString("T9967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9968() As String
            Get
                Return ResourceManager.GetString("T9968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9969() As String
            Get
                Return ResourceManager.GetString("T9969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T997() As String
            Get
                Return ResourceManager.GetString("T997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9970() As String
            Get
                Return ResourceManager.GetString("T9970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9971() As String
            Get
                Return ResourceManager.GetString("T9971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9972() As String
            Get
                Return ResourceManager.GetString("T9972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9973() As String
            Get
                Return ResourceManager.GetString("T9973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9974() As String
            Get
                Return ResourceManager.GetString("T9974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9975() As String
            Get
                Return ResourceManager.GetString("T9975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9976() As String
            Get
                Return ResourceManager.GetString("T9976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9977() As String
            Get
                Return ResourceManager.GetString("T9977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9978() As String
            Get
                Return ResourceManager.GetString("T9978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9979() As String
            Get
                Return ResourceManager.GetString("T9979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T998() As String
            Get
                Return ResourceManager.GetString("T998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9980() As String
            Get
                Return ResourceManager.GetString("T9980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9981() As String
            Get
                Return ResourceManager.GetString("T9981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9982() As String
            Get
                Return ResourceManager.GetString("T9982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9983() As String
            Get
                Return ResourceManager.GetString("T9983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9984() As String
            Get
                Return ResourceManager.GetString("T9984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9985() As String
            Get
                Return ResourceManager.GetString("T9985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9986() As String
            Get
                Return ResourceManager.GetString("T9986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9987() As String
            Get
                Return ResourceManager.GetString("T9987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9988() As String
            Get
                Return ResourceManager.GetString("T9988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9989() As String
            Get
                Return ResourceManager.GetString("T9989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T999() As String
            Get
                Return ResourceManager.GetString("T999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9990() As String
            Get
                Return ResourceManager.GetString("T9990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9991() As String
            Get
                Return ResourceManager.GetString("T9991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9992() As String
            Get
                Return ResourceManager.GetString("T9992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9993() As String
            Get
                Return ResourceManager.GetString("T9993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9994() As String
            Get
                Return ResourceManager.GetString("T9994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9995() As String
            Get
                Return ResourceManager.GetString("T9995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9996() As String
            Get
                Return ResourceManager.GetString("T9996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9997() As String
            Get
                Return ResourceManager.GetString("T9997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9998() As String
            Get
                Return ResourceManager.GetString("T9998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9999() As String
            Get
                Return ResourceManager.GetString("T9999", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
