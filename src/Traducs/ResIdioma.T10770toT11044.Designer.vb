Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T10770() As String
            Get
                Return ResourceManager.GetString("T10770", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10771() As String
            Get
                Return ResourceManager.GetString("T10771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10772() As String
            Get
                Return ResourceManager.GetString("T10772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10773() As String
            Get
                Return ResourceManager.GetString("T10773", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10775() As String
            Get
                Return ResourceManager.GetString("T10775", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10776() As String
            Get
                Return ResourceManager.GetString("T10776", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10777() As String
            Get
                Return ResourceManager.GetString("T10777", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10778() As String
            Get
                Return ResourceManager.GetString("T10778", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10779() As String
            Get
                Return ResourceManager.GetString("T10779", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1078() As String
            Get
                Return ResourceManager.GetString("T1078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10780() As String
            Get
                Return ResourceManager.GetString("T10780", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10781() As String
            Get
                Return ResourceManager.GetString("T10781", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10782() As String
            Get
                Return ResourceManager.GetString("T10782", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10783() As String
            Get
                Return ResourceManager.GetString("T10783", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10784() As String
            Get
                Return ResourceManager.GetString("T10784", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10785() As String
            Get
                Return ResourceManager.GetString("T10785", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10786() As String
            Get
                Return ResourceManager.GetString("T10786", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10787() As String
            Get
                Return ResourceManager.GetString("T10787", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10788() As String
            Get
                Return ResourceManager.GetString("T10788", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10789() As String
            Get
                Return ResourceManager.GetString("T10789", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1079() As String
            Get
                Return ResourceManager.GetString("T1079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10790() As String
            Get
                Return ResourceManager.GetString("T10790", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10791() As String
            Get
                Return ResourceManager.GetString("T10791", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10792() As String
            Get
                Return ResourceManager.GetString("T10792", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10793() As String
            Get
                Return ResourceManager.GetString("T10793", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10794() As String
            Get
                Return ResourceManager.GetString("T10794", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10795() As String
            Get
                Return ResourceManager.GetString("T10795", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10796() As String
            Get
                Return ResourceManager.GetString("T10796", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10797() As String
            Get
                Return ResourceManager.GetString("T10797", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10798() As String
            Get
                Return ResourceManager.GetString("T10798", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10799() As String
            Get
                Return ResourceManager.GetString("T10799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T108() As String
            Get
                Return ResourceManager.GetString("T108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1080() As String
            Get
                Return ResourceManager.GetString("T1080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10800() As String
            Get
                Return ResourceManager.GetString("T10800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10801() As String
            Get
                Return ResourceManager.GetString("T10801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10802() As String
            Get
                Return ResourceManager.GetString("T10802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10803() As String
            Get
                Return ResourceManager.GetString("T10803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10804() As String
            Get
                Return ResourceManager.GetString("T10804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10805() As String
            Get
                Return ResourceManager.GetString("T10805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10806() As String
            Get
                Return ResourceManager.GetString("T10806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10807() As String
            Get
                Return ResourceManager.GetString("T10807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10808() As String
            Get
                Return ResourceManager.GetString("T10808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10809() As String
            Get
                Return ResourceManager.GetString("T10809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10810() As String
            Get
                Return ResourceManager.GetString("T10810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10811() As String
            Get
                Return ResourceManager.GetString("T10811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10812() As String
            Get
                Return ResourceManager.GetString("T10812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10813() As String
            Get
                Return ResourceManager.GetString("T10813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10814() As String
            Get
                Return ResourceManager.GetString("T10814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10815() As String
            Get
                Return ResourceManager.GetString("T10815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10816() As String
            Get
                Return ResourceManager.GetString("T10816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10817() As String
            Get
                Return ResourceManager.GetString("T10817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10818() As String
            Get
                Return ResourceManager.GetString("T10818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10819() As String
            Get
                Return ResourceManager.GetString("T10819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10820() As String
            Get
                Return ResourceManager.GetString("T10820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10821() As String
            Get
                Return ResourceManager.GetString("T10821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10822() As String
            Get
                Return ResourceManager.GetString("T10822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10823() As String
            Get
                Return ResourceManager.GetString("T10823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10824() As String
            Get
                Return ResourceManager.GetString("T10824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10825() As String
            Get
                Return ResourceManager.GetString("T10825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10826() As String
            Get
                Return ResourceManager.GetString("T10826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10827() As String
            Get
                Return ResourceManager.GetString("T10827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10828() As String
            Get
                Return ResourceManager.GetString("T10828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10829() As String
            Get
                Return ResourceManager.GetString("T10829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10830() As String
            Get
                Return ResourceManager.GetString("T10830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10831() As String
            Get
                Return ResourceManager.GetString("T10831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10832() As String
            Get
                Return ResourceManager.GetString("T10832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10833() As String
            Get
                Return ResourceManager.GetString("T10833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10834() As String
            Get
                Return ResourceManager.GetString("T10834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10835() As String
            Get
                Return ResourceManager.GetString("T10835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10836() As String
            Get
                Return ResourceManager.GetString("T10836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10837() As String
            Get
                Return ResourceManager.GetString("T10837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10838() As String
            Get
                Return ResourceManager.GetString("T10838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10839() As String
            Get
                Return ResourceManager.GetString("T10839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10840() As String
            Get
                Return ResourceManager.GetString("T10840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10841() As String
            Get
                Return ResourceManager.GetString("T10841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10842() As String
            Get
                Return ResourceManager.GetString("T10842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10843() As String
            Get
                Return ResourceManager.GetString("T10843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10844() As String
            Get
                Return ResourceManager.GetString("T10844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10845() As String
            Get
                Return ResourceManager.GetString("T10845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10846() As String
            Get
                Return ResourceManager.GetString("T10846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10847() As String
            Get
                Return ResourceManager.GetString("T10847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10848() As String
            Get
                Return ResourceManager.GetString("T10848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10849() As String
            Get
                Return ResourceManager.GetString("T10849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10850() As String
            Get
                Return ResourceManager.GetString("T10850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10851() As String
            Get
                Return ResourceManager.GetString("T10851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10852() As String
            Get
                Return ResourceManager.GetString("T10852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10853() As String
            Get
                Return ResourceManager.GetString("T10853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10854() As String
            Get
                Return ResourceManager.GetString("T10854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10855() As String
            Get
                Return ResourceManager.GetString("T10855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10856() As String
            Get
                Return ResourceManager.GetString("T10856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10857() As String
            Get
                Return ResourceManager.GetString("T10857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10858() As String
            Get
                Return ResourceManager.GetString("T10858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10859() As String
            Get
                Return ResourceManager.GetString("T10859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10860() As String
            Get
                Return ResourceManager.GetString("T10860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10861() As String
            Get
                Return ResourceManager.GetString("T10861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10862() As String
            Get
                Return ResourceManager.GetString("T10862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10863() As String
            Get
                Return ResourceManager.GetString("T10863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10864() As String
            Get
                Return ResourceManager.GetString("T10864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10865() As String
            Get
                Return ResourceManager.GetString("T10865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10866() As String
            Get
                Return ResourceManager.GetString("T10866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10867() As String
            Get
                Return ResourceManager.GetString("T10867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10868() As String
            Get
                Return ResourceManager.GetString("T10868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10869() As String
            Get
                Return ResourceManager.GetString("T10869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10870() As String
            Get
                Return ResourceManager.GetString("T10870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10871() As String
            Get
                Return ResourceManager.GetString("T10871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10872() As String
            Get
                Return ResourceManager.GetString("T10872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10873() As String
            Get
                Return ResourceManager.GetString("T10873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10874() As String
            Get
                Return ResourceManager.GetString("T10874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10875() As String
            Get
                Return ResourceManager.GetString("T10875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10876() As String
            Get
                Return ResourceManager.GetString("T10876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10877() As String
            Get
                Return ResourceManager.GetString("T10877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10878() As String
            Get
                Return ResourceManager.GetString("T10878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10879() As String
            Get
                Return ResourceManager.GetString("T10879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10880() As String
            Get
                Return ResourceManager.GetString("T10880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10881() As String
            Get
                Return ResourceManager.GetString("T10881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10882() As String
            Get
                Return ResourceManager.GetString("T10882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10883() As String
            Get
                Return ResourceManager.GetString("T10883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10884() As String
            Get
                Return ResourceManager.GetString("T10884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10885() As String
            Get
                Return ResourceManager.GetString("T10885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10886() As String
            Get
                Return ResourceManager.GetString("T10886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10887() As String
            Get
                Return ResourceManager.GetString("T10887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10888() As String
            Get
                Return ResourceManager.GetString("T10888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10889() As String
            Get
                Return ResourceManager.GetString("T10889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10890() As String
            Get
                Return ResourceManager.GetString("T10890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10891() As String
            Get
                Return ResourceManager.GetString("T10891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10892() As String
            Get
                Return ResourceManager.GetString("T10892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10893() As String
            Get
                Return ResourceManager.GetString("T10893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10894() As String
            Get
                Return ResourceManager.GetString("T10894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10895() As String
            Get
                Return ResourceManager.GetString("T10895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10896() As String
            Get
                Return ResourceManager.GetString("T10896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10897() As String
            Get
                Return ResourceManager.GetString("T10897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10898() As String
            Get
                Return ResourceManager.GetString("T10898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10899() As String
            Get
                Return ResourceManager.GetString("T10899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T109() As String
            Get
                Return ResourceManager.GetString("T109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10900() As String
            Get
                Return ResourceManager.GetString("T10900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10901() As String
            Get
                Return ResourceManager.GetString("T10901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10902() As String
            Get
                Return ResourceManager.GetString("T10902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10903() As String
            Get
                Return ResourceManager.GetString("T10903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10904() As String
            Get
                Return ResourceManager.GetString("T10904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10905() As String
            Get
                Return ResourceManager.GetString("T10905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10906() As String
            Get
                Return ResourceManager.GetString("T10906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10907() As String
            Get
                Return ResourceManager.GetString("T10907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10908() As String
            Get
                Return ResourceManager.GetString("T10908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10909() As String
            Get
                Return ResourceManager.GetString("T10909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10910() As String
            Get
                Return ResourceManager.GetString("T10910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10911() As String
            Get
                Return ResourceManager.GetString("T10911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10912() As String
            Get
                Return ResourceManager.GetString("T10912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10913() As String
            Get
                Return ResourceManager.GetString("T10913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10914() As String
            Get
                Return ResourceManager.GetString("T10914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10915() As String
            Get
                Return ResourceManager.GetString("T10915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10916() As String
            Get
                Return ResourceManager.GetString("T10916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10917() As String
            Get
                Return ResourceManager.GetString("T10917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10918() As String
            Get
                Return ResourceManager.GetString("T10918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10919() As String
            Get
                Return ResourceManager.GetString("T10919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10920() As String
            Get
                Return ResourceManager.GetString("T10920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10921() As String
            Get
                Return ResourceManager.GetString("T10921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10922() As String
            Get
                Return ResourceManager.GetString("T10922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10923() As String
            Get
                Return ResourceManager.GetString("T10923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10924() As String
            Get
                Return ResourceManager.GetString("T10924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10925() As String
            Get
                Return ResourceManager.GetString("T10925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10926() As String
            Get
                Return ResourceManager.GetString("T10926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10927() As String
            Get
                Return ResourceManager.GetString("T10927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10928() As String
            Get
                Return ResourceManager.GetString("T10928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10929() As String
            Get
                Return ResourceManager.GetString("T10929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10930() As String
            Get
                Return ResourceManager.GetString("T10930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10931() As String
            Get
                Return ResourceManager.GetString("T10931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10932() As String
            Get
                Return ResourceManager.GetString("T10932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10933() As String
            Get
                Return ResourceManager.GetString("T10933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10934() As String
            Get
                Return ResourceManager.GetString("T10934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10935() As String
            Get
                Return ResourceManager.GetString("T10935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10936() As String
            Get
                Return ResourceManager.GetString("T10936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10937() As String
            Get
                Return ResourceManager.GetString("T10937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10938() As String
            Get
                Return ResourceManager.GetString("T10938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10939() As String
            Get
                Return ResourceManager.GetString("T10939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10940() As String
            Get
                Return ResourceManager.GetString("T10940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10941() As String
            Get
                Return ResourceManager.GetString("T10941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10942() As String
            Get
                Return ResourceManager.GetString("T10942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10943() As String
            Get
                Return ResourceManager.GetString("T10943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10944() As String
            Get
                Return ResourceManager.GetString("T10944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10945() As String
            Get
                Return ResourceManager.GetString("T10945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10946() As String
            Get
                Return ResourceManager.GetString("T10946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10947() As String
            Get
                Return ResourceManager.GetString("T10947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10948() As String
            Get
                Return ResourceManager.GetString("T10948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10949() As String
            Get
                Return ResourceManager.GetString("T10949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10950() As String
            Get
                Return ResourceManager.GetString("T10950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10951() As String
            Get
                Return ResourceManager.GetString("T10951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10952() As String
            Get
                Return ResourceManager.GetString("T10952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10953() As String
            Get
                Return ResourceManager.GetString("T10953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10954() As String
            Get
                Return ResourceManager.GetString("T10954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10955() As String
            Get
                Return ResourceManager.GetString("T10955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10956() As String
            Get
                Return ResourceManager.GetString("T10956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10957() As String
            Get
                Return ResourceManager.GetString("T10957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10958() As String
            Get
                Return ResourceManager.GetString("T10958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10959() As String
            Get
                Return ResourceManager.GetString("T10959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10960() As String
            Get
                Return ResourceManager.GetString("T10960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10961() As String
            Get
                Return ResourceManager.GetString("T10961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10962() As String
            Get
                Return ResourceManager.GetString("T10962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10963() As String
            Get
                Return ResourceManager.GetString("T10963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10964() As String
            Get
                Return ResourceManager.GetString("T10964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10965() As String
            Get
                Return ResourceManager.GetString("T10965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10966() As String
            Get
                Return ResourceManager.GetString("T10966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10967() As String
            Get
                Return ResourceManager.GetString("T10967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10968() As String
            Get
                Return ResourceManager.GetString("T10968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10969() As String
            Get
                Return ResourceManager.GetString("T10969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10970() As String
            Get
                Return ResourceManager.GetString("T10970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10971() As String
            Get
                Return ResourceManager.GetString("T10971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10972() As String
            Get
                Return ResourceManager.GetString("T10972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10973() As String
            Get
                Return ResourceManager.GetString("T10973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10974() As String
            Get
                Return ResourceManager.GetString("T10974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10975() As String
            Get
                Return ResourceManager.GetString("T10975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10976() As String
            Get
                Return ResourceManager.GetString("T10976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10977() As String
            Get
                Return ResourceManager.GetString("T10977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10978() As String
            Get
                Return ResourceManager.GetString("T10978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10979() As String
            Get
                Return ResourceManager.GetString("T10979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1098() As String
            Get
                Return ResourceManager.GetString("T1098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10980() As String
            Get
                Return ResourceManager.GetString("T10980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10981() As String
            Get
                Return ResourceManager.GetString("T10981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10982() As String
            Get
                Return ResourceManager.GetString("T10982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10983() As String
            Get
                Return ResourceManager.GetString("T10983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10984() As String
            Get
                Return ResourceManager.GetString("T10984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10985() As String
            Get
                Return ResourceManager.GetString("T10985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10986() As String
            Get
                Return ResourceManager.GetString("T10986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10987() As String
            Get
                Return ResourceManager.GetString("T10987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10988() As String
            Get
                Return ResourceManager.GetString("T10988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10989() As String
            Get
                Return ResourceManager.GetString("T10989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1099() As String
            Get
                Return ResourceManager.GetString("T1099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10990() As String
            Get
                Return ResourceManager.GetString("T10990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10991() As String
            Get
                Return ResourceManager.GetString("T10991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10992() As String
            Get
                Return ResourceManager.GetString("T10992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10993() As String
            Get
                Return ResourceManager.GetString("T10993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10994() As String
            Get
                Return ResourceManager.GetString("T10994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10995() As String
            Get
                Return ResourceManager.GetString("T10995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10996() As String
            Get
                Return ResourceManager.GetString("T10996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10997() As String
            Get
                Return ResourceManager.GetString("T10997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10998() As String
            Get
                Return ResourceManager.GetString("T10998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10999() As String
            Get
                Return ResourceManager.GetString("T10999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T110() As String
            Get
                Return ResourceManager.GetString("T110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1100() As String
            Get
                Return ResourceManager.GetString("T1100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11000() As String
            Get
                Return ResourceManager.GetString("T11000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11001() As String
            Get
                Return ResourceManager.GetString("T11001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11002() As String
            Get
                Return ResourceManager.GetString("T11002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11003() As String
            Get
                Return ResourceManager.GetString("T11003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11004() As String
            Get
                Return ResourceManager.GetString("T11004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11005() As String
            Get
                Return ResourceManager.GetString("T11005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11007() As String
            Get
                Return ResourceManager.GetString("T11007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11008() As String
            Get
                Return ResourceManager.GetString("T11008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11009() As String
            Get
                Return ResourceManager.GetString("T11009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1101() As String
            Get
                Return ResourceManager.GetString("T1101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11010() As String
            Get
                Return ResourceManager.GetString("T11010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11011() As String
            Get
                Return ResourceManager.GetString("T11011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11012() As String
            Get
                Return ResourceManager.GetString("T11012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11013() As String
            Get
                Return ResourceManager.GetString("T11013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11014() As String
            Get
                Return ResourceManager.GetString("T11014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11015() As String
            Get
                Return ResourceManager.GetString("T11015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11016() As String
            Get
                Return ResourceManager.GetString("T11016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11017() As String
            Get
                Return ResourceManager.GetString("T11017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11018() As String
            Get
                Return ResourceManager.GetString("T11018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11019() As String
            Get
                Return ResourceManager.GetString("T11019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1102() As String
            Get
                Return ResourceManager.GetString("T1102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11020() As String
            Get
                Return ResourceManager.GetString("T11020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11021() As String
            Get
                Return ResourceManager.GetString("T11021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11022() As String
            Get
                Return ResourceManager.GetString("T11022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11023() As String
            Get
                Return ResourceManager.GetString("T11023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11024() As String
            Get
                Return ResourceManager.GetString("T11024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11025() As String
            Get
                Return ResourceManager.GetString("T11025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11026() As String
            Get
                Return ResourceManager.GetString("T11026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11027() As String
            Get
                Return ResourceManager.GetString("T11027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11028() As String
            Get
                Return ResourceManager.GetString("T11028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11029() As String
            Get
                Return ResourceManager.GetString("T11029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1103() As String
            Get
                Return ResourceManager.GetString("T1103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11030() As String
            Get
                Return ResourceManager.GetString("T11030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11031() As String
            Get
                Return ResourceManager.GetString("T11031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11032() As String
            Get
                Return ResourceManager.GetString("T11032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11033() As String
            Get
                Return ResourceManager.GetString("T11033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11034() As String
            Get
                Return ResourceManager.GetString("T11034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11035() As String
            Get
                Return ResourceManager.GetString("T11035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11036() As String
            Get
                Return ResourceManager.GetString("T11036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11037() As String
            Get
                Return ResourceManager.GetString("T11037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11038() As String
            Get
                Return ResourceManager.GetString("T11038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11039() As String
            Get
                Return ResourceManager.GetString("T11039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1104() As String
            Get
                Return ResourceManager.GetString("T1104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11040() As String
            Get
                Return ResourceManager.GetString("T11040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11041() As String
            Get
                Return ResourceManager.GetString("T11041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11042() As String
            Get
                Return ResourceManager.GetString("T11042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11043() As String
            Get
                Return ResourceManager.GetString("T11043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11044() As String
            Get
                Return ResourceManager.GetString("T11044", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
