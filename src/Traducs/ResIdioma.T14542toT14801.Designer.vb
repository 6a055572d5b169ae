Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Class ResIdioma
        
        Friend Shared ReadOnly Property T14542() As String
            Get
                Return ResourceManager.GetString("T14542", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14543() As String
            Get
                Return ResourceManager.GetString("T14543", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14544() As String
            Get
                Return ResourceManager.GetString("T14544", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14545() As String
            Get
                Return ResourceManager.GetString("T14545", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14546() As String
            Get
                Return ResourceManager.GetString("T14546", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14547() As String
            Get
                Return ResourceManager.GetString("T14547", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14548() As String
            Get
                Return ResourceManager.GetString("T14548", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14549() As String
            Get
                Return ResourceManager.GetString("T14549", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1455() As String
            Get
                Return ResourceManager.GetString("T1455", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14550() As String
            Get
                Return ResourceManager.GetString("T14550", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14551() As String
            Get
                Return ResourceManager.GetString("T14551", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14552() As String
            Get
                Return ResourceManager.GetString("T14552", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14553() As String
            Get
                Return ResourceManager.GetString("T14553", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14554() As String
            Get
                Return ResourceManager.GetString("T14554", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14555() As String
            Get
                Return ResourceManager.GetString("T14555", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14556() As String
            Get
                Return ResourceManager.GetString("T14556", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14557() As String
            Get
                Return ResourceManager.GetString("T14557", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14558() As String
            Get
                Return ResourceManager.GetString("T14558", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14559() As String
            Get
                Return ResourceManager.GetString("T14559", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1456() As String
            Get
                Return ResourceManager.GetString("T1456", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14560() As String
            Get
                Return ResourceManager.GetString("T14560", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14561() As String
            Get
                Return ResourceManager.GetString("T14561", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14562() As String
            Get
                Return ResourceManager.GetString("T14562", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14563() As String
            Get
                Return ResourceManager.GetString("T14563", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14564() As String
            Get
                Return ResourceManager.GetString("T14564", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14565() As String
            Get
                Return ResourceManager.GetString("T14565", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14566() As String
            Get
                Return ResourceManager.GetString("T14566", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14567() As String
            Get
                Return ResourceManager.GetString("T14567", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14568() As String
            Get
                Return ResourceManager.GetString("T14568", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14569() As String
            Get
                Return ResourceManager.GetString("T14569", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1457() As String
            Get
                Return ResourceManager.GetString("T1457", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14570() As String
            Get
                Return ResourceManager.GetString("T14570", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14571() As String
            Get
                Return ResourceManager.GetString("T14571", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14572() As String
            Get
                Return ResourceManager.GetString("T14572", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14573() As String
            Get
                Return ResourceManager.GetString("T14573", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14574() As String
            Get
                Return ResourceManager.GetString("T14574", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14575() As String
            Get
                Return ResourceManager.GetString("T14575", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14576() As String
            Get
                Return ResourceManager.GetString("T14576", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14577() As String
            Get
                Return ResourceManager.GetString("T14577", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14578() As String
            Get
                Return ResourceManager.GetString("T14578", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14579() As String
            Get
                Return ResourceManager.GetString("T14579", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1458() As String
            Get
                Return ResourceManager.GetString("T1458", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14580() As String
            Get
                Return ResourceManager.GetString("T14580", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14581() As String
            Get
                Return ResourceManager.GetString("T14581", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14582() As String
            Get
                Return ResourceManager.GetString("T14582", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14583() As String
            Get
                Return ResourceManager.GetString("T14583", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14584() As String
            Get
                Return ResourceManager.GetString("T14584", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14585() As String
            Get
                Return ResourceManager.GetString("T14585", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14586() As String
            Get
                Return ResourceManager.GetString("T14586", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14587() As String
            Get
                Return ResourceManager.GetString("T14587", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14588() As String
            Get
                Return ResourceManager.GetString("T14588", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14589() As String
            Get
                Return ResourceManager.GetString("T14589", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1459() As String
            Get
                Return ResourceManager.GetString("T1459", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14590() As String
            Get
                Return ResourceManager.GetString("T14590", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14591() As String
            Get
                Return ResourceManager.GetString("T14591", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14592() As String
            Get
                Return ResourceManager.GetString("T14592", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14593() As String
            Get
                Return ResourceManager.GetString("T14593", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14594() As String
            Get
                Return ResourceManager.GetString("T14594", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14595() As String
            Get
                Return ResourceManager.GetString("T14595", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14596() As String
            Get
                Return ResourceManager.GetString("T14596", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14597() As String
            Get
                Return ResourceManager.GetString("T14597", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14598() As String
            Get
                Return ResourceManager.GetString("T14598", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14599() As String
            Get
                Return ResourceManager.GetString("T14599", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T146() As String
            Get
                Return ResourceManager.GetString("T146", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1460() As String
            Get
                Return ResourceManager.GetString("T1460", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14600() As String
            Get
                Return ResourceManager.GetString("T14600", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14601() As String
            Get
                Return ResourceManager.GetString("T14601", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14602() As String
            Get
                Return ResourceManager.GetString("T14602", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14603() As String
            Get
                Return ResourceManager.GetString("T14603", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14604() As String
            Get
                Return ResourceManager.GetString("T14604", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14605() As String
            Get
                Return ResourceManager.GetString("T14605", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14606() As String
            Get
                Return ResourceManager.GetString("T14606", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14607() As String
            Get
                Return ResourceManager.GetString("T14607", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14608() As String
            Get
                Return ResourceManager.GetString("T14608", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14609() As String
            Get
                Return ResourceManager.GetString("T14609", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1461() As String
            Get
                Return ResourceManager.GetString("T1461", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14610() As String
            Get
                Return ResourceManager.GetString("T14610", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14611() As String
            Get
                Return ResourceManager.GetString("T14611", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14612() As String
            Get
                Return ResourceManager.GetString("T14612", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14613() As String
            Get
                Return ResourceManager.GetString("T14613", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14614() As String
            Get
                Return ResourceManager.GetString("T14614", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14615() As String
            Get
                Return ResourceManager.GetString("T14615", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14616() As String
            Get
                Return ResourceManager.GetString("T14616", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14617() As String
            Get
                Return ResourceManager.GetString("T14617", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14618() As String
            Get
                Return ResourceManager.GetString("T14618", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14619() As String
            Get
                Return ResourceManager.GetString("T14619", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1462() As String
            Get
                Return ResourceManager.GetString("T1462", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14620() As String
            Get
                Return ResourceManager.GetString("T14620", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14621() As String
            Get
                Return ResourceManager.GetString("T14621", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14622() As String
            Get
                Return ResourceManager.GetString("T14622", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14623() As String
            Get
                Return ResourceManager.GetString("T14623", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14624() As String
            Get
                Return ResourceManager.GetString("T14624", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14625() As String
            Get
                Return ResourceManager.GetString("T14625", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14626() As String
            Get
                Return ResourceManager.GetString("T14626", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14627() As String
            Get
                Return ResourceManager.GetString("T14627", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14628() As String
            Get
                Return ResourceManager.GetString("T14628", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14629() As String
            Get
                Return ResourceManager.GetString("T14629", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1463() As String
            Get
                Return ResourceManager.GetString("T1463", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14630() As String
            Get
                Return ResourceManager.GetString("T14630", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14631() As String
            Get
                Return ResourceManager.GetString("T14631", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14632() As String
            Get
                Return ResourceManager.GetString("T14632", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14633() As String
            Get
                Return ResourceManager.GetString("T14633", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14634() As String
            Get
                Return ResourceManager.GetString("T14634", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14635() As String
            Get
                Return ResourceManager.GetString("T14635", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14636() As String
            Get
                Return ResourceManager.GetString("T14636", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14637() As String
            Get
                Return ResourceManager.GetString("T14637", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14638() As String
            Get
                Return ResourceManager.GetString("T14638", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14639() As String
            Get
                Return ResourceManager.GetString("T14639", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1464() As String
            Get
                Return ResourceManager.GetString("T1464", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14640() As String
            Get
                Return ResourceManager.GetString("T14640", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14641() As String
            Get
                Return ResourceManager.GetString("T14641", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14642() As String
            Get
                Return ResourceManager.GetString("T14642", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14643() As String
            Get
                Return ResourceManager.GetString("T14643", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14644() As String
            Get
                Return ResourceManager.GetString("T14644", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14645() As String
            Get
                Return ResourceManager.GetString("T14645", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14646() As String
            Get
                Return ResourceManager.GetString("T14646", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14647() As String
            Get
                Return ResourceManager.GetString("T14647", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14648() As String
            Get
                Return ResourceManager.GetString("T14648", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14649() As String
            Get
                Return ResourceManager.GetString("T14649", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1465() As String
            Get
                Return ResourceManager.GetString("T1465", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14650() As String
            Get
                Return ResourceManager.GetString("T14650", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14651() As String
            Get
                Return ResourceManager.GetString("T14651", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14652() As String
            Get
                Return ResourceManager.GetString("T14652", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14653() As String
            Get
                Return ResourceManager.GetString("T14653", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14654() As String
            Get
                Return ResourceManager.GetString("T14654", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14655() As String
            Get
                Return ResourceManager.GetString("T14655", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14656() As String
            Get
                Return ResourceManager.GetString("T14656", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14657() As String
            Get
                Return ResourceManager.GetString("T14657", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14658() As String
            Get
                Return ResourceManager.GetString("T14658", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14659() As String
            Get
                Return ResourceManager.GetString("T14659", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1466() As String
            Get
                Return ResourceManager.GetString("T1466", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14660() As String
            Get
                Return ResourceManager.GetString("T14660", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14661() As String
            Get
                Return ResourceManager.GetString("T14661", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14662() As String
            Get
                Return ResourceManager.GetString("T14662", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14663() As String
            Get
                Return ResourceManager.GetString("T14663", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14664() As String
            Get
                Return ResourceManager.GetString("T14664", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14665() As String
            Get
                Return ResourceManager.GetString("T14665", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14666() As String
            Get
                Return ResourceManager.GetString("T14666", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14667() As String
            Get
                Return ResourceManager.GetString("T14667", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14668() As String
            Get
                Return ResourceManager.GetString("T14668", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14669() As String
            Get
                Return ResourceManager.GetString("T14669", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1467() As String
            Get
                Return ResourceManager.GetString("T1467", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14670() As String
            Get
                Return ResourceManager.GetString("T14670", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14671() As String
            Get
                Return ResourceManager.GetString("T14671", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14672() As String
            Get
                Return ResourceManager.GetString("T14672", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14673() As String
            Get
                Return ResourceManager.GetString("T14673", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14674() As String
            Get
                Return ResourceManager.GetString("T14674", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14675() As String
            Get
                Return ResourceManager.GetString("T14675", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14676() As String
            Get
                Return ResourceManager.GetString("T14676", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14677() As String
            Get
                Return ResourceManager.GetString("T14677", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14678() As String
            Get
                Return ResourceManager.GetString("T14678", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14679() As String
            Get
                Return ResourceManager.GetString("T14679", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1468() As String
            Get
                Return ResourceManager.GetString("T1468", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14680() As String
            Get
                Return ResourceManager.GetString("T14680", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14681() As String
            Get
                Return ResourceManager.GetString("T14681", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14682() As String
            Get
                Return ResourceManager.GetString("T14682", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14683() As String
            Get
                Return ResourceManager.GetString("T14683", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14684() As String
            Get
                Return ResourceManager.GetString("T14684", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14685() As String
            Get
                Return ResourceManager.GetString("T14685", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14686() As String
            Get
                Return ResourceManager.GetString("T14686", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14687() As String
            Get
                Return ResourceManager.GetString("T14687", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14688() As String
            Get
                Return ResourceManager.GetString("T14688", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14689() As String
            Get
                Return ResourceManager.GetString("T14689", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1469() As String
            Get
                Return ResourceManager.GetString("T1469", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14690() As String
            Get
                Return ResourceManager.GetString("T14690", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14691() As String
            Get
                Return ResourceManager.GetString("T14691", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14692() As String
            Get
                Return ResourceManager.GetString("T14692", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14693() As String
            Get
                Return ResourceManager.GetString("T14693", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14694() As String
            Get
                Return ResourceManager.GetString("T14694", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14695() As String
            Get
                Return ResourceManager.GetString("T14695", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14696() As String
            Get
                Return ResourceManager.GetString("T14696", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14697() As String
            Get
                Return ResourceManager.GetString("T14697", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14698() As String
            Get
                Return ResourceManager.GetString("T14698", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14699() As String
            Get
                Return ResourceManager.GetString("T14699", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T147() As String
            Get
                Return ResourceManager.GetString("T147", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1470() As String
            Get
                Return ResourceManager.GetString("T1470", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14700() As String
            Get
                Return ResourceManager.GetString("T14700", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14701() As String
            Get
                Return ResourceManager.GetString("T14701", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14702() As String
            Get
                Return ResourceManager.GetString("T14702", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14703() As String
            Get
                Return ResourceManager.GetString("T14703", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14704() As String
            Get
                Return ResourceManager.GetString("T14704", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14705() As String
            Get
                Return ResourceManager.GetString("T14705", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14706() As String
            Get
                Return ResourceManager.GetString("T14706", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14707() As String
            Get
                Return ResourceManager.GetString("T14707", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14708() As String
            Get
                Return ResourceManager.GetString("T14708", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14709() As String
            Get
                Return ResourceManager.GetString("T14709", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1471() As String
            Get
                Return ResourceManager.GetString("T1471", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14710() As String
            Get
                Return ResourceManager.GetString("T14710", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14711() As String
            Get
                Return ResourceManager.GetString("T14711", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14712() As String
            Get
                Return ResourceManager.GetString("T14712", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14713() As String
            Get
                Return ResourceManager.GetString("T14713", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14714() As String
            Get
                Return ResourceManager.GetString("T14714", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14715() As String
            Get
                Return ResourceManager.GetString("T14715", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14716() As String
            Get
                Return ResourceManager.GetString("T14716", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14717() As String
            Get
                Return ResourceManager.GetString("T14717", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14718() As String
            Get
                Return ResourceManager.GetString("T14718", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14719() As String
            Get
                Return ResourceManager.GetString("T14719", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14720() As String
            Get
                Return ResourceManager.GetString("T14720", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14721() As String
            Get
                Return ResourceManager.GetString("T14721", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14722() As String
            Get
                Return ResourceManager.GetString("T14722", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14723() As String
            Get
                Return ResourceManager.GetString("T14723", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14724() As String
            Get
                Return ResourceManager.GetString("T14724", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14725() As String
            Get
                Return ResourceManager.GetString("T14725", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14726() As String
            Get
                Return ResourceManager.GetString("T14726", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14727() As String
            Get
                Return ResourceManager.GetString("T14727", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14728() As String
            Get
                Return ResourceManager.GetString("T14728", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14729() As String
            Get
                Return ResourceManager.GetString("T14729", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1473() As String
            Get
                Return ResourceManager.GetString("T1473", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14730() As String
            Get
                Return ResourceManager.GetString("T14730", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14731() As String
            Get
                Return ResourceManager.GetString("T14731", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14732() As String
            Get
                Return ResourceManager.GetString("T14732", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14733() As String
            Get
                Return ResourceManager.GetString("T14733", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14734() As String
            Get
                Return ResourceManager.GetString("T14734", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14735() As String
            Get
                Return ResourceManager.GetString("T14735", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14736() As String
            Get
                Return ResourceManager.GetString("T14736", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14737() As String
            Get
                Return ResourceManager.GetString("T14737", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14738() As String
            Get
                Return ResourceManager.GetString("T14738", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14739() As String
            Get
                Return ResourceManager.GetString("T14739", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1474() As String
            Get
                Return ResourceManager.GetString("T1474", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14740() As String
            Get
                Return ResourceManager.GetString("T14740", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14741() As String
            Get
                Return ResourceManager.GetString("T14741", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14742() As String
            Get
                Return ResourceManager.GetString("T14742", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14743() As String
            Get
                Return ResourceManager.GetString("T14743", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14744() As String
            Get
                Return ResourceManager.GetString("T14744", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14745() As String
            Get
                Return ResourceManager.GetString("T14745", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14746() As String
            Get
                Return ResourceManager.GetString("T14746", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14747() As String
            Get
                Return ResourceManager.GetString("T14747", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14748() As String
            Get
                Return ResourceManager.GetString("T14748", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14749() As String
            Get
                Return ResourceManager.GetString("T14749", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1475() As String
            Get
                Return ResourceManager.GetString("T1475", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14750() As String
            Get
                Return ResourceManager.GetString("T14750", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14751() As String
            Get
                Return ResourceManager.GetString("T14751", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14752() As String
            Get
                Return ResourceManager.GetString("T14752", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14753() As String
            Get
                Return ResourceManager.GetString("T14753", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14754() As String
            Get
                Return ResourceManager.GetString("T14754", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14755() As String
            Get
                Return ResourceManager.GetString("T14755", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14756() As String
            Get
                Return ResourceManager.GetString("T14756", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14757() As String
            Get
                Return ResourceManager.GetString("T14757", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14759() As String
            Get
                Return ResourceManager.GetString("T14759", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1476() As String
            Get
                Return ResourceManager.GetString("T1476", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14761() As String
            Get
                Return ResourceManager.GetString("T14761", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14762() As String
            Get
                Return ResourceManager.GetString("T14762", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14763() As String
            Get
                Return ResourceManager.GetString("T14763", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14764() As String
            Get
                Return ResourceManager.GetString("T14764", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14765() As String
            Get
                Return ResourceManager.GetString("T14765", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14766() As String
            Get
                Return ResourceManager.GetString("T14766", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14767() As String
            Get
                Return ResourceManager.GetString("T14767", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14768() As String
            Get
                Return ResourceManager.GetString("T14768", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14769() As String
            Get
                Return ResourceManager.GetString("T14769", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1477() As String
            Get
                Return ResourceManager.GetString("T1477", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14770() As String
            Get
                Return ResourceManager.GetString("T14770", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14771() As String
            Get
                Return ResourceManager.GetString("T14771", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14772() As String
            Get
                Return ResourceManager.GetString("T14772", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14773() As String
            Get
                Return ResourceManager.GetString("T14773", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14774() As String
            Get
                Return ResourceManager.GetString("T14774", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14775() As String
            Get
                Return ResourceManager.GetString("T14775", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14776() As String
            Get
                Return ResourceManager.GetString("T14776", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14777() As String
            Get
                Return ResourceManager.GetString("T14777", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14778() As String
            Get
                Return ResourceManager.GetString("T14778", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14779() As String
            Get
                Return ResourceManager.GetString("T14779", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1478() As String
            Get
                Return ResourceManager.GetString("T1478", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14780() As String
            Get
                Return ResourceManager.GetString("T14780", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14781() As String
            Get
                Return ResourceManager.GetString("T14781", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14782() As String
            Get
                Return ResourceManager.GetString("T14782", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14783() As String
            Get
                Return ResourceManager.GetString("T14783", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14784() As String
            Get
                Return ResourceManager.GetString("T14784", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14785() As String
            Get
                Return ResourceManager.GetString("T14785", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14786() As String
            Get
                Return ResourceManager.GetString("T14786", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14787() As String
            Get
                Return ResourceManager.GetString("T14787", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14788() As String
            Get
                Return ResourceManager.GetString("T14788", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14789() As String
            Get
                Return ResourceManager.GetString("T14789", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1479() As String
            Get
                Return ResourceManager.GetString("T1479", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14790() As String
            Get
                Return ResourceManager.GetString("T14790", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14791() As String
            Get
                Return ResourceManager.GetString("T14791", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14792() As String
            Get
                Return ResourceManager.GetString("T14792", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14793() As String
            Get
                Return ResourceManager.GetString("T14793", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14794() As String
            Get
                Return ResourceManager.GetString("T14794", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14795() As String
            Get
                Return ResourceManager.GetString("T14795", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14796() As String
            Get
                Return ResourceManager.GetString("T14796", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14797() As String
            Get
                Return ResourceManager.GetString("T14797", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14798() As String
            Get
                Return ResourceManager.GetString("T14798", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14799() As String
            Get
                Return ResourceManager.GetString("T14799", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T148() As String
            Get
                Return ResourceManager.GetString("T148", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1480() As String
            Get
                Return ResourceManager.GetString("T1480", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14800() As String
            Get
                Return ResourceManager.GetString("T14800", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T14801() As String
            Get
                Return ResourceManager.GetString("T14801", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
