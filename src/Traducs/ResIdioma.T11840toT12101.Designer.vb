Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T11840() As String
            Get
                Return ResourceManager.GetString("T11840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11841() As String
            Get
                Return ResourceManager.GetString("T11841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11842() As String
            Get
                Return ResourceManager.GetString("T11842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11843() As String
            Get
                Return ResourceManager.GetString("T11843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11844() As String
            Get
                Return ResourceManager.GetString("T11844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11845() As String
            Get
                Return ResourceManager.GetString("T11845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11846() As String
            Get
                Return ResourceManager.GetString("T11846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11847() As String
            Get
                Return ResourceManager.GetString("T11847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11848() As String
            Get
                Return ResourceManager.GetString("T11848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11849() As String
            Get
                Return ResourceManager.GetString("T11849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1185() As String
            Get
                Return ResourceManager.GetString("T1185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11850() As String
            Get
                Return ResourceManager.GetString("T11850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11851() As String
            Get
                Return ResourceManager.GetString("T11851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11852() As String
            Get
                Return ResourceManager.GetString("T11852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11853() As String
            Get
                Return ResourceManager.GetString("T11853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11854() As String
            Get
                Return ResourceManager.GetString("T11854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11855() As String
            Get
                Return ResourceManager.GetString("T11855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11856() As String
            Get
                Return ResourceManager.GetString("T11856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11857() As String
            Get
                Return ResourceManager.GetString("T11857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11858() As String
            Get
                Return ResourceManager.GetString("T11858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11859() As String
            Get
                Return ResourceManager.GetString("T11859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1186() As String
            Get
                Return ResourceManager.GetString("T1186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11860() As String
            Get
                Return ResourceManager.GetString("T11860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11861() As String
            Get
                Return ResourceManager.GetString("T11861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11862() As String
            Get
                Return ResourceManager.GetString("T11862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11863() As String
            Get
                Return ResourceManager.GetString("T11863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11864() As String
            Get
                Return ResourceManager.GetString("T11864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11865() As String
            Get
                Return ResourceManager.GetString("T11865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11866() As String
            Get
                Return ResourceManager.GetString("T11866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11867() As String
            Get
                Return ResourceManager.GetString("T11867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11868() As String
            Get
                Return ResourceManager.GetString("T11868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11869() As String
            Get
                Return ResourceManager.GetString("T11869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1187() As String
            Get
                Return ResourceManager.GetString("T1187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11870() As String
            Get
                Return ResourceManager.GetString("T11870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11871() As String
            Get
                Return ResourceManager.GetString("T11871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11872() As String
            Get
                Return ResourceManager.GetString("T11872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11873() As String
            Get
                Return ResourceManager.GetString("T11873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11874() As String
            Get
                Return ResourceManager.GetString("T11874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11875() As String
            Get
                Return ResourceManager.GetString("T11875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11876() As String
            Get
                Return ResourceManager.GetString("T11876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11877() As String
            Get
                Return ResourceManager.GetString("T11877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11878() As String
            Get
                Return ResourceManager.GetString("T11878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11879() As String
            Get
                Return ResourceManager.GetString("T11879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1188() As String
            Get
                Return ResourceManager.GetString("T1188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11880() As String
            Get
                Return ResourceManager.GetString("T11880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11881() As String
            Get
                Return ResourceManager.GetString("T11881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11882() As String
            Get
                Return ResourceManager.GetString("T11882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11883() As String
            Get
                Return ResourceManager.GetString("T11883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11884() As String
            Get
                Return ResourceManager.GetString("T11884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11885() As String
            Get
                Return ResourceManager.GetString("T11885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11886() As String
            Get
                Return ResourceManager.GetString("T11886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11887() As String
            Get
                Return ResourceManager.GetString("T11887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11888() As String
            Get
                Return ResourceManager.GetString("T11888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1189() As String
            Get
                Return ResourceManager.GetString("T1189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11890() As String
            Get
                Return ResourceManager.GetString("T11890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11891() As String
            Get
                Return ResourceManager.GetString("T11891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11892() As String
            Get
                Return ResourceManager.GetString("T11892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11893() As String
            Get
                Return ResourceManager.GetString("T11893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11894() As String
            Get
                Return ResourceManager.GetString("T11894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11895() As String
            Get
                Return ResourceManager.GetString("T11895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11896() As String
            Get
                Return ResourceManager.GetString("T11896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11897() As String
            Get
                Return ResourceManager.GetString("T11897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11898() As String
            Get
                Return ResourceManager.GetString("T11898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11899() As String
            Get
                Return ResourceManager.GetString("T11899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T119() As String
            Get
                Return ResourceManager.GetString("T119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1190() As String
            Get
                Return ResourceManager.GetString("T1190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11900() As String
            Get
                Return ResourceManager.GetString("T11900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11901() As String
            Get
                Return ResourceManager.GetString("T11901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11902() As String
            Get
                Return ResourceManager.GetString("T11902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11903() As String
            Get
                Return ResourceManager.GetString("T11903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11904() As String
            Get
                Return ResourceManager.GetString("T11904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11905() As String
            Get
                Return ResourceManager.GetString("T11905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11906() As String
            Get
                Return ResourceManager.GetString("T11906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11907() As String
            Get
                Return ResourceManager.GetString("T11907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11908() As String
            Get
                Return ResourceManager.GetString("T11908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11909() As String
            Get
                Return ResourceManager.GetString("T11909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1191() As String
            Get
                Return ResourceManager.GetString("T1191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11910() As String
            Get
                Return ResourceManager.GetString("T11910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11911() As String
            Get
                Return ResourceManager.GetString("T11911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11912() As String
            Get
                Return ResourceManager.GetString("T11912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11913() As String
            Get
                Return ResourceManager.GetString("T11913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11914() As String
            Get
                Return ResourceManager.GetString("T11914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11915() As String
            Get
                Return ResourceManager.GetString("T11915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11916() As String
            Get
                Return ResourceManager.GetString("T11916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11917() As String
            Get
                Return ResourceManager.GetString("T11917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11918() As String
            Get
                Return ResourceManager.GetString("T11918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11919() As String
            Get
                Return ResourceManager.GetString("T11919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1192() As String
            Get
                Return ResourceManager.GetString("T1192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11920() As String
            Get
                Return ResourceManager.GetString("T11920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11921() As String
            Get
                Return ResourceManager.GetString("T11921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11922() As String
            Get
                Return ResourceManager.GetString("T11922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11923() As String
            Get
                Return ResourceManager.GetString("T11923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11924() As String
            Get
                Return ResourceManager.GetString("T11924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11925() As String
            Get
                Return ResourceManager.GetString("T11925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11926() As String
            Get
                Return ResourceManager.GetString("T11926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11927() As String
            Get
                Return ResourceManager.GetString("T11927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11928() As String
            Get
                Return ResourceManager.GetString("T11928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11929() As String
            Get
                Return ResourceManager.GetString("T11929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1193() As String
            Get
                Return ResourceManager.GetString("T1193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11930() As String
            Get
                Return ResourceManager.GetString("T11930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11931() As String
            Get
                Return ResourceManager.GetString("T11931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11932() As String
            Get
                Return ResourceManager.GetString("T11932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11933() As String
            Get
                Return ResourceManager.GetString("T11933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11934() As String
            Get
                Return ResourceManager.GetString("T11934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11935() As String
            Get
                Return ResourceManager.GetString("T11935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11936() As String
            Get
                Return ResourceManager.GetString("T11936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11937() As String
            Get
                Return ResourceManager.GetString("T11937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11938() As String
            Get
                Return ResourceManager.GetString("T11938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11939() As String
            Get
                Return ResourceManager.GetString("T11939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1194() As String
            Get
                Return ResourceManager.GetString("T1194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11940() As String
            Get
                Return ResourceManager.GetString("T11940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11941() As String
            Get
                Return ResourceManager.GetString("T11941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11943() As String
            Get
                Return ResourceManager.GetString("T11943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11944() As String
            Get
                Return ResourceManager.GetString("T11944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11945() As String
            Get
                Return ResourceManager.GetString("T11945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11946() As String
            Get
                Return ResourceManager.GetString("T11946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11947() As String
            Get
                Return ResourceManager.GetString("T11947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11948() As String
            Get
                Return ResourceManager.GetString("T11948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11949() As String
            Get
                Return ResourceManager.GetString("T11949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1195() As String
            Get
                Return ResourceManager.GetString("T1195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11950() As String
            Get
                Return ResourceManager.GetString("T11950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11951() As String
            Get
                Return ResourceManager.GetString("T11951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11952() As String
            Get
                Return ResourceManager.GetString("T11952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11953() As String
            Get
                Return ResourceManager.GetString("T11953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11954() As String
            Get
                Return ResourceManager.GetString("T11954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11955() As String
            Get
                Return ResourceManager.GetString("T11955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11956() As String
            Get
                Return ResourceManager.GetString("T11956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11959() As String
            Get
                Return ResourceManager.GetString("T11959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1196() As String
            Get
                Return ResourceManager.GetString("T1196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11960() As String
            Get
                Return ResourceManager.GetString("T11960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11961() As String
            Get
                Return ResourceManager.GetString("T11961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11962() As String
            Get
                Return ResourceManager.GetString("T11962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11963() As String
            Get
                Return ResourceManager.GetString("T11963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11964() As String
            Get
                Return ResourceManager.GetString("T11964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11965() As String
            Get
                Return ResourceManager.GetString("T11965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11966() As String
            Get
                Return ResourceManager.GetString("T11966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11967() As String
            Get
                Return ResourceManager.GetString("T11967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11968() As String
            Get
                Return ResourceManager.GetString("T11968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11969() As String
            Get
                Return ResourceManager.GetString("T11969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1197() As String
            Get
                Return ResourceManager.GetString("T1197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11970() As String
            Get
                Return ResourceManager.GetString("T11970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11971() As String
            Get
                Return ResourceManager.GetString("T11971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11972() As String
            Get
                Return ResourceManager.GetString("T11972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11973() As String
            Get
                Return ResourceManager.GetString("T11973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11974() As String
            Get
                Return ResourceManager.GetString("T11974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11975() As String
            Get
                Return ResourceManager.GetString("T11975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11976() As String
            Get
                Return ResourceManager.GetString("T11976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11977() As String
            Get
                Return ResourceManager.GetString("T11977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11978() As String
            Get
                Return ResourceManager.GetString("T11978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11979() As String
            Get
                Return ResourceManager.GetString("T11979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1198() As String
            Get
                Return ResourceManager.GetString("T1198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11980() As String
            Get
                Return ResourceManager.GetString("T11980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11981() As String
            Get
                Return ResourceManager.GetString("T11981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11982() As String
            Get
                Return ResourceManager.GetString("T11982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11983() As String
            Get
                Return ResourceManager.GetString("T11983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11984() As String
            Get
                Return ResourceManager.GetString("T11984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11985() As String
            Get
                Return ResourceManager.GetString("T11985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11986() As String
            Get
                Return ResourceManager.GetString("T11986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11987() As String
            Get
                Return ResourceManager.GetString("T11987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11988() As String
            Get
                Return ResourceManager.GetString("T11988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11989() As String
            Get
                Return ResourceManager.GetString("T11989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1199() As String
            Get
                Return ResourceManager.GetString("T1199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11990() As String
            Get
                Return ResourceManager.GetString("T11990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11991() As String
            Get
                Return ResourceManager.GetString("T11991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11992() As String
            Get
                Return ResourceManager.GetString("T11992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11993() As String
            Get
                Return ResourceManager.GetString("T11993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11994() As String
            Get
                Return ResourceManager.GetString("T11994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11995() As String
            Get
                Return ResourceManager.GetString("T11995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11996() As String
            Get
                Return ResourceManager.GetString("T11996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11997() As String
            Get
                Return ResourceManager.GetString("T11997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11998() As String
            Get
                Return ResourceManager.GetString("T11998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11999() As String
            Get
                Return ResourceManager.GetString("T11999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T120() As String
            Get
                Return ResourceManager.GetString("T120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1200() As String
            Get
                Return ResourceManager.GetString("T1200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12000() As String
            Get
                Return ResourceManager.GetString("T12000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12001() As String
            Get
                Return ResourceManager.GetString("T12001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12002() As String
            Get
                Return ResourceManager.GetString("T12002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12003() As String
            Get
                Return ResourceManager.GetString("T12003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12004() As String
            Get
                Return ResourceManager.GetString("T12004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12005() As String
            Get
                Return ResourceManager.GetString("T12005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12006() As String
            Get
                Return ResourceManager.GetString("T12006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12007() As String
            Get
                Return ResourceManager.GetString("T12007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12008() As String
            Get
                Return ResourceManager.GetString("T12008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12009() As String
            Get
                Return ResourceManager.GetString("T12009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1201() As String
            Get
                Return ResourceManager.GetString("T1201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12010() As String
            Get
                Return ResourceManager.GetString("T12010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12011() As String
            Get
                Return ResourceManager.GetString("T12011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12012() As String
            Get
                Return ResourceManager.GetString("T12012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12013() As String
            Get
                Return ResourceManager.GetString("T12013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12014() As String
            Get
                Return ResourceManager.GetString("T12014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12015() As String
            Get
                Return ResourceManager.GetString("T12015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12016() As String
            Get
                Return ResourceManager.GetString("T12016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12017() As String
            Get
                Return ResourceManager.GetString("T12017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12018() As String
            Get
                Return ResourceManager.GetString("T12018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12019() As String
            Get
                Return ResourceManager.GetString("T12019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1202() As String
            Get
                Return ResourceManager.GetString("T1202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12020() As String
            Get
                Return ResourceManager.GetString("T12020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12021() As String
            Get
                Return ResourceManager.GetString("T12021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12022() As String
            Get
                Return ResourceManager.GetString("T12022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12023() As String
            Get
                Return ResourceManager.GetString("T12023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12024() As String
            Get
                Return ResourceManager.GetString("T12024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12025() As String
            Get
                Return ResourceManager.GetString("T12025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12026() As String
            Get
                Return ResourceManager.GetString("T12026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12027() As String
            Get
                Return ResourceManager.GetString("T12027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12028() As String
            Get
                Return ResourceManager.GetString("T12028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12029() As String
            Get
                Return ResourceManager.GetString("T12029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1203() As String
            Get
                Return ResourceManager.GetString("T1203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12030() As String
            Get
                Return ResourceManager.GetString("T12030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12031() As String
            Get
                Return ResourceManager.GetString("T12031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12032() As String
            Get
                Return ResourceManager.GetString("T12032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12033() As String
            Get
                Return ResourceManager.GetString("T12033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12034() As String
            Get
                Return ResourceManager.GetString("T12034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12035() As String
            Get
                Return ResourceManager.GetString("T12035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12036() As String
            Get
                Return ResourceManager.GetString("T12036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12037() As String
            Get
                Return ResourceManager.GetString("T12037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12038() As String
            Get
                Return ResourceManager.GetString("T12038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12039() As String
            Get
                Return ResourceManager.GetString("T12039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1204() As String
            Get
                Return ResourceManager.GetString("T1204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12040() As String
            Get
                Return ResourceManager.GetString("T12040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12041() As String
            Get
                Return ResourceManager.GetString("T12041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12042() As String
            Get
                Return ResourceManager.GetString("T12042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12043() As String
            Get
                Return ResourceManager.GetString("T12043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12044() As String
            Get
                Return ResourceManager.GetString("T12044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12046() As String
            Get
                Return ResourceManager.GetString("T12046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12047() As String
            Get
                Return ResourceManager.GetString("T12047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12048() As String
            Get
                Return ResourceManager.GetString("T12048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12049() As String
            Get
                Return ResourceManager.GetString("T12049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1205() As String
            Get
                Return ResourceManager.GetString("T1205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12050() As String
            Get
                Return ResourceManager.GetString("T12050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12051() As String
            Get
                Return ResourceManager.GetString("T12051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12052() As String
            Get
                Return ResourceManager.GetString("T12052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12053() As String
            Get
                Return ResourceManager.GetString("T12053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12054() As String
            Get
                Return ResourceManager.GetString("T12054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12055() As String
            Get
                Return ResourceManager.GetString("T12055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12056() As String
            Get
                Return ResourceManager.GetString("T12056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12057() As String
            Get
                Return ResourceManager.GetString("T12057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12058() As String
            Get
                Return ResourceManager.GetString("T12058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12059() As String
            Get
                Return ResourceManager.GetString("T12059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1206() As String
            Get
                Return ResourceManager.GetString("T1206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12060() As String
            Get
                Return ResourceManager.GetString("T12060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12061() As String
            Get
                Return ResourceManager.GetString("T12061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12062() As String
            Get
                Return ResourceManager.GetString("T12062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12063() As String
            Get
                Return ResourceManager.GetString("T12063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12064() As String
            Get
                Return ResourceManager.GetString("T12064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12065() As String
            Get
                Return ResourceManager.GetString("T12065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12066() As String
            Get
                Return ResourceManager.GetString("T12066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12067() As String
            Get
                Return ResourceManager.GetString("T12067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12068() As String
            Get
                Return ResourceManager.GetString("T12068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12069() As String
            Get
                Return ResourceManager.GetString("T12069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1207() As String
            Get
                Return ResourceManager.GetString("T1207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12070() As String
            Get
                Return ResourceManager.GetString("T12070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12071() As String
            Get
                Return ResourceManager.GetString("T12071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12072() As String
            Get
                Return ResourceManager.GetString("T12072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12073() As String
            Get
                Return ResourceManager.GetString("T12073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12074() As String
            Get
                Return ResourceManager.GetString("T12074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12075() As String
            Get
                Return ResourceManager.GetString("T12075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12076() As String
            Get
                Return ResourceManager.GetString("T12076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12077() As String
            Get
                Return ResourceManager.GetString("T12077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12078() As String
            Get
                Return ResourceManager.GetString("T12078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12079() As String
            Get
                Return ResourceManager.GetString("T12079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1208() As String
            Get
                Return ResourceManager.GetString("T1208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12080() As String
            Get
                Return ResourceManager.GetString("T12080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12081() As String
            Get
                Return ResourceManager.GetString("T12081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12082() As String
            Get
                Return ResourceManager.GetString("T12082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12083() As String
            Get
                Return ResourceManager.GetString("T12083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12084() As String
            Get
                Return ResourceManager.GetString("T12084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12085() As String
            Get
                Return ResourceManager.GetString("T12085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12086() As String
            Get
                Return ResourceManager.GetString("T12086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12087() As String
            Get
                Return ResourceManager.GetString("T12087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12088() As String
            Get
                Return ResourceManager.GetString("T12088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12089() As String
            Get
                Return ResourceManager.GetString("T12089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1209() As String
            Get
                Return ResourceManager.GetString("T1209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12090() As String
            Get
                Return ResourceManager.GetString("T12090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12091() As String
            Get
                Return ResourceManager.GetString("T12091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12092() As String
            Get
                Return ResourceManager.GetString("T12092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12093() As String
            Get
                Return ResourceManager.GetString("T12093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12094() As String
            Get
                Return ResourceManager.GetString("T12094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12095() As String
            Get
                Return ResourceManager.GetString("T12095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12096() As String
            Get
                Return ResourceManager.GetString("T12096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12097() As String
            Get
                Return ResourceManager.GetString("T12097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12098() As String
            Get
                Return ResourceManager.GetString("T12098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12099() As String
            Get
                Return ResourceManager.GetString("T12099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T121() As String
            Get
                Return ResourceManager.GetString("T121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1210() As String
            Get
                Return ResourceManager.GetString("T1210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12100() As String
            Get
                Return ResourceManager.GetString("T12100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12101() As String
            Get
                Return ResourceManager.GetString("T12101", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
