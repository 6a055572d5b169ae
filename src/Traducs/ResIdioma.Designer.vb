Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Partial Friend Class ResIdioma
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Traducs.ResIdioma", GetType(ResIdioma).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property T1() As String
            Get
                Return ResourceManager.GetString("T1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10() As String
            Get
                Return ResourceManager.GetString("T10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T100() As String
            Get
                Return ResourceManager.GetString("T100", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1000() As String
            Get
                Return ResourceManager.GetString("T1000", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10000() As String
            Get
                Return ResourceManager.GetString("T10000", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10001() As String
            Get
                Return ResourceManager.GetString("T10001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10002() As String
            Get
                Return ResourceManager.GetString("T10002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10003() As String
            Get
                Return ResourceManager.GetString("T10003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10004() As String
            Get
                Return ResourceManager.GetString("T10004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10005() As String
            Get
                Return ResourceManager.GetString("T10005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10006() As String
            Get
                Return ResourceManager.GetString("T10006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10007() As String
            Get
                Return ResourceManager.GetString("T10007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10008() As String
            Get
                Return ResourceManager.GetString("T10008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10009() As String
            Get
                Return ResourceManager.GetString("T10009", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1001() As String
            Get
                Return ResourceManager.GetString("T1001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10010() As String
            Get
                Return ResourceManager.GetString("T10010", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10011() As String
            Get
                Return ResourceManager.GetString("T10011", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10012() As String
            Get
                Return ResourceManager.GetString("T10012", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10013() As String
            Get
                Return ResourceManager.GetString("T10013", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10014() As String
            Get
                Return ResourceManager.GetString("T10014", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10015() As String
            Get
                Return ResourceManager.GetString("T10015", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10016() As String
            Get
                Return ResourceManager.GetString("T10016", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10017() As String
            Get
                Return ResourceManager.GetString("T10017", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10018() As String
            Get
                Return ResourceManager.GetString("T10018", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10019() As String
            Get
                Return ResourceManager.GetString("T10019", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1002() As String
            Get
                Return ResourceManager.GetString("T1002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10020() As String
            Get
                Return ResourceManager.GetString("T10020", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10021() As String
            Get
                Return ResourceManager.GetString("T10021", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10022() As String
            Get
                Return ResourceManager.GetString("T10022", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10023() As String
            Get
                Return ResourceManager.GetString("T10023", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10024() As String
            Get
                Return ResourceManager.GetString("T10024", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10025() As String
            Get
                Return ResourceManager.GetString("T10025", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10026() As String
            Get
                Return ResourceManager.GetString("T10026", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10027() As String
            Get
                Return ResourceManager.GetString("T10027", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10028() As String
            Get
                Return ResourceManager.GetString("T10028", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10029() As String
            Get
                Return ResourceManager.GetString("T10029", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1003() As String
            Get
                Return ResourceManager.GetString("T1003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10030() As String
            Get
                Return ResourceManager.GetString("T10030", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10031() As String
            Get
                Return ResourceManager.GetString("T10031", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10032() As String
            Get
                Return ResourceManager.GetString("T10032", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10033() As String
            Get
                Return ResourceManager.GetString("T10033", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10034() As String
            Get
                Return ResourceManager.GetString("T10034", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10035() As String
            Get
                Return ResourceManager.GetString("T10035", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10036() As String
            Get
                Return ResourceManager.GetString("T10036", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10037() As String
            Get
                Return ResourceManager.GetString("T10037", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10038() As String
            Get
                Return ResourceManager.GetString("T10038", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10039() As String
            Get
                Return ResourceManager.GetString("T10039", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1004() As String
            Get
                Return ResourceManager.GetString("T1004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10040() As String
            Get
                Return ResourceManager.GetString("T10040", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10041() As String
            Get
                Return ResourceManager.GetString("T10041", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10042() As String
            Get
                Return ResourceManager.GetString("T10042", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10043() As String
            Get
                Return ResourceManager.GetString("T10043", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10044() As String
            Get
                Return ResourceManager.GetString("T10044", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10045() As String
            Get
                Return ResourceManager.GetString("T10045", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10046() As String
            Get
                Return ResourceManager.GetString("T10046", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10047() As String
            Get
                Return ResourceManager.GetString("T10047", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10048() As String
            Get
                Return ResourceManager.GetString("T10048", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10049() As String
            Get
                Return ResourceManager.GetString("T10049", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1005() As String
            Get
                Return ResourceManager.GetString("T1005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10050() As String
            Get
                Return ResourceManager.GetString("T10050", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10051() As String
            Get
                Return ResourceManager.GetString("T10051", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10052() As String
            Get
                Return ResourceManager.GetString("T10052", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10053() As String
            Get
                Return ResourceManager.GetString("T10053", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10054() As String
            Get
                Return ResourceManager.GetString("T10054", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10055() As String
            Get
                Return ResourceManager.GetString("T10055", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10056() As String
            Get
                Return ResourceManager.GetString("T10056", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10057() As String
            Get
                Return ResourceManager.GetString("T10057", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10058() As String
            Get
                Return ResourceManager.GetString("T10058", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10059() As String
            Get
                Return ResourceManager.GetString("T10059", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1006() As String
            Get
                Return ResourceManager.GetString("T1006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10060() As String
            Get
                Return ResourceManager.GetString("T10060", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10061() As String
            Get
                Return ResourceManager.GetString("T10061", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10062() As String
            Get
                Return ResourceManager.GetString("T10062", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10063() As String
            Get
                Return ResourceManager.GetString("T10063", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10064() As String
            Get
                Return ResourceManager.GetString("T10064", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10065() As String
            Get
                Return ResourceManager.GetString("T10065", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10066() As String
            Get
                Return ResourceManager.GetString("T10066", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10067() As String
            Get
                Return ResourceManager.GetString("T10067", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10068() As String
            Get
                Return ResourceManager.GetString("T10068", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10069() As String
            Get
                Return ResourceManager.GetString("T10069", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1007() As String
            Get
                Return ResourceManager.GetString("T1007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10070() As String
            Get
                Return ResourceManager.GetString("T10070", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10071() As String
            Get
                Return ResourceManager.GetString("T10071", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10072() As String
            Get
                Return ResourceManager.GetString("T10072", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10073() As String
            Get
                Return ResourceManager.GetString("T10073", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10074() As String
            Get
                Return ResourceManager.GetString("T10074", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10075() As String
            Get
                Return ResourceManager.GetString("T10075", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10076() As String
            Get
                Return ResourceManager.GetString("T10076", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10077() As String
            Get
                Return ResourceManager.GetString("T10077", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10078() As String
            Get
                Return ResourceManager.GetString("T10078", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10079() As String
            Get
                Return ResourceManager.GetString("T10079", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1008() As String
            Get
                Return ResourceManager.GetString("T1008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10080() As String
            Get
                Return ResourceManager.GetString("T10080", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10081() As String
            Get
                Return ResourceManager.GetString("T10081", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10082() As String
            Get
                Return ResourceManager.GetString("T10082", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10083() As String
            Get
                Return ResourceManager.GetString("T10083", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10084() As String
            Get
                Return ResourceManager.GetString("T10084", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10085() As String
            Get
                Return ResourceManager.GetString("T10085", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10086() As String
            Get
                Return ResourceManager.GetString("T10086", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10087() As String
            Get
                Return ResourceManager.GetString("T10087", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10088() As String
            Get
                Return ResourceManager.GetString("T10088", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10089() As String
            Get
                Return ResourceManager.GetString("T10089", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1009() As String
            Get
                Return ResourceManager.GetString("T1009", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10090() As String
            Get
                Return ResourceManager.GetString("T10090", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10091() As String
            Get
                Return ResourceManager.GetString("T10091", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10092() As String
            Get
                Return ResourceManager.GetString("T10092", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10093() As String
            Get
                Return ResourceManager.GetString("T10093", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10094() As String
            Get
                Return ResourceManager.GetString("T10094", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10095() As String
            Get
                Return ResourceManager.GetString("T10095", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10096() As String
            Get
                Return ResourceManager.GetString("T10096", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10097() As String
            Get
                Return ResourceManager.GetString("T10097", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10098() As String
            Get
                Return ResourceManager.GetString("T10098", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10099() As String
            Get
                Return ResourceManager.GetString("T10099", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T101() As String
            Get
                Return ResourceManager.GetString("T101", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1010() As String
            Get
                Return ResourceManager.GetString("T1010", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10100() As String
            Get
                Return ResourceManager.GetString("T10100", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10101() As String
            Get
                Return ResourceManager.GetString("T10101", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10102() As String
            Get
                Return ResourceManager.GetString("T10102", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10103() As String
            Get
                Return ResourceManager.GetString("T10103", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10104() As String
            Get
                Return ResourceManager.GetString("T10104", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10105() As String
            Get
                Return ResourceManager.GetString("T10105", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10106() As String
            Get
                Return ResourceManager.GetString("T10106", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10107() As String
            Get
                Return ResourceManager.GetString("T10107", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10108() As String
            Get
                Return ResourceManager.GetString("T10108", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10109() As String
            Get
                Return ResourceManager.GetString("T10109", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1011() As String
            Get
                Return ResourceManager.GetString("T1011", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10110() As String
            Get
                Return ResourceManager.GetString("T10110", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10111() As String
            Get
                Return ResourceManager.GetString("T10111", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10112() As String
            Get
                Return ResourceManager.GetString("T10112", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10113() As String
            Get
                Return ResourceManager.GetString("T10113", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10114() As String
            Get
                Return ResourceManager.GetString("T10114", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10115() As String
            Get
                Return ResourceManager.GetString("T10115", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10116() As String
            Get
                Return ResourceManager.GetString("T10116", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10117() As String
            Get
                Return ResourceManager.GetString("T10117", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10118() As String
            Get
                Return ResourceManager.GetString("T10118", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10119() As String
            Get
                Return ResourceManager.GetString("T10119", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1012() As String
            Get
                Return ResourceManager.GetString("T1012", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10120() As String
            Get
                Return ResourceManager.GetString("T10120", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10121() As String
            Get
                Return ResourceManager.GetString("T10121", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10122() As String
            Get
                Return ResourceManager.GetString("T10122", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10123() As String
            Get
                Return ResourceManager.GetString("T10123", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10124() As String
            Get
                Return ResourceManager.GetString("T10124", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10125() As String
            Get
                Return ResourceManager.GetString("T10125", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10126() As String
            Get
                Return ResourceManager.GetString("T10126", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10127() As String
            Get
                Return ResourceManager.GetString("T10127", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10128() As String
            Get
                Return ResourceManager.GetString("T10128", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10129() As String
            Get
                Return ResourceManager.GetString("T10129", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1013() As String
            Get
                Return ResourceManager.GetString("T1013", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10130() As String
            Get
                Return ResourceManager.GetString("T10130", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10131() As String
            Get
                Return ResourceManager.GetString("T10131", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10132() As String
            Get
                Return ResourceManager.GetString("T10132", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10133() As String
            Get
                Return ResourceManager.GetString("T10133", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10134() As String
            Get
                Return ResourceManager.GetString("T10134", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10135() As String
            Get
                Return ResourceManager.GetString("T10135", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10136() As String
            Get
                Return ResourceManager.GetString("T10136", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10137() As String
            Get
                Return ResourceManager.GetString("T10137", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10138() As String
            Get
                Return ResourceManager.GetString("T10138", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10139() As String
            Get
                Return ResourceManager.GetString("T10139", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1014() As String
            Get
                Return ResourceManager.GetString("T1014", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10140() As String
            Get
                Return ResourceManager.GetString("T10140", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10141() As String
            Get
                Return ResourceManager.GetString("T10141", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10142() As String
            Get
                Return ResourceManager.GetString("T10142", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10143() As String
            Get
                Return ResourceManager.GetString("T10143", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10144() As String
            Get
                Return ResourceManager.GetString("T10144", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10145() As String
            Get
                Return ResourceManager.GetString("T10145", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10146() As String
            Get
                Return ResourceManager.GetString("T10146", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10147() As String
            Get
                Return ResourceManager.GetString("T10147", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10148() As String
            Get
                Return ResourceManager.GetString("T10148", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10149() As String
            Get
                Return ResourceManager.GetString("T10149", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1015() As String
            Get
                Return ResourceManager.GetString("T1015", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10150() As String
            Get
                Return ResourceManager.GetString("T10150", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10151() As String
            Get
                Return ResourceManager.GetString("T10151", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10152() As String
            Get
                Return ResourceManager.GetString("T10152", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10153() As String
            Get
                Return ResourceManager.GetString("T10153", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10154() As String
            Get
                Return ResourceManager.GetString("T10154", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10155() As String
            Get
                Return ResourceManager.GetString("T10155", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10156() As String
            Get
                Return ResourceManager.GetString("T10156", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10157() As String
            Get
                Return ResourceManager.GetString("T10157", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10158() As String
            Get
                Return ResourceManager.GetString("T10158", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10159() As String
            Get
                Return ResourceManager.GetString("T10159", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1016() As String
            Get
                Return ResourceManager.GetString("T1016", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10160() As String
            Get
                Return ResourceManager.GetString("T10160", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10161() As String
            Get
                Return ResourceManager.GetString("T10161", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10162() As String
            Get
                Return ResourceManager.GetString("T10162", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10163() As String
            Get
                Return ResourceManager.GetString("T10163", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10164() As String
            Get
                Return ResourceManager.GetString("T10164", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10165() As String
            Get
                Return ResourceManager.GetString("T10165", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10166() As String
            Get
                Return ResourceManager.GetString("T10166", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10167() As String
            Get
                Return ResourceManager.GetString("T10167", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10168() As String
            Get
                Return ResourceManager.GetString("T10168", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10169() As String
            Get
                Return ResourceManager.GetString("T10169", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1017() As String
            Get
                Return ResourceManager.GetString("T1017", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10170() As String
            Get
                Return ResourceManager.GetString("T10170", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10171() As String
            Get
                Return ResourceManager.GetString("T10171", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10172() As String
            Get
                Return ResourceManager.GetString("T10172", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10173() As String
            Get
                Return ResourceManager.GetString("T10173", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10174() As String
            Get
                Return ResourceManager.GetString("T10174", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10175() As String
            Get
                Return ResourceManager.GetString("T10175", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10176() As String
            Get
                Return ResourceManager.GetString("T10176", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10177() As String
            Get
                Return ResourceManager.GetString("T10177", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10178() As String
            Get
                Return ResourceManager.GetString("T10178", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10179() As String
            Get
                Return ResourceManager.GetString("T10179", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1018() As String
            Get
                Return ResourceManager.GetString("T1018", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10180() As String
            Get
                Return ResourceManager.GetString("T10180", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10181() As String
            Get
                Return ResourceManager.GetString("T10181", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10182() As String
            Get
                Return ResourceManager.GetString("T10182", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10183() As String
            Get
                Return ResourceManager.GetString("T10183", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10184() As String
            Get
                Return ResourceManager.GetString("T10184", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10185() As String
            Get
                Return ResourceManager.GetString("T10185", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10186() As String
            Get
                Return ResourceManager.GetString("T10186", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10187() As String
            Get
                Return ResourceManager.GetString("T10187", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10188() As String
            Get
                Return ResourceManager.GetString("T10188", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10189() As String
            Get
                Return ResourceManager.GetString("T10189", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1019() As String
            Get
                Return ResourceManager.GetString("T1019", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10190() As String
            Get
                Return ResourceManager.GetString("T10190", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10191() As String
            Get
                Return ResourceManager.GetString("T10191", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10192() As String
            Get
                Return ResourceManager.GetString("T10192", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10193() As String
            Get
                Return ResourceManager.GetString("T10193", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10194() As String
            Get
                Return ResourceManager.GetString("T10194", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10195() As String
            Get
                Return ResourceManager.GetString("T10195", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10196() As String
            Get
                Return ResourceManager.GetString("T10196", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10197() As String
            Get
                Return ResourceManager.GetString("T10197", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10198() As String
            Get
                Return ResourceManager.GetString("T10198", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10199() As String
            Get
                Return ResourceManager.GetString("T10199", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T102() As String
            Get
                Return ResourceManager.GetString("T102", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1020() As String
            Get
                Return ResourceManager.GetString("T1020", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10200() As String
            Get
                Return ResourceManager.GetString("T10200", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10201() As String
            Get
                Return ResourceManager.GetString("T10201", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10202() As String
            Get
                Return ResourceManager.GetString("T10202", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10203() As String
            Get
                Return ResourceManager.GetString("T10203", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10204() As String
            Get
                Return ResourceManager.GetString("T10204", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10205() As String
            Get
                Return ResourceManager.GetString("T10205", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10206() As String
            Get
                Return ResourceManager.GetString("T10206", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10207() As String
            Get
                Return ResourceManager.GetString("T10207", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10208() As String
            Get
                Return ResourceManager.GetString("T10208", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10209() As String
            Get
                Return ResourceManager.GetString("T10209", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1021() As String
            Get
                Return ResourceManager.GetString("T1021", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10210() As String
            Get
                Return ResourceManager.GetString("T10210", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10211() As String
            Get
                Return ResourceManager.GetString("T10211", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10212() As String
            Get
                Return ResourceManager.GetString("T10212", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10213() As String
            Get
                Return ResourceManager.GetString("T10213", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10214() As String
            Get
                Return ResourceManager.GetString("T10214", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10215() As String
            Get
                Return ResourceManager.GetString("T10215", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10216() As String
            Get
                Return ResourceManager.GetString("T10216", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10217() As String
            Get
                Return ResourceManager.GetString("T10217", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10218() As String
            Get
                Return ResourceManager.GetString("T10218", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10219() As String
            Get
                Return ResourceManager.GetString("T10219", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1022() As String
            Get
                Return ResourceManager.GetString("T1022", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10220() As String
            Get
                Return ResourceManager.GetString("T10220", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10221() As String
            Get
                Return ResourceManager.GetString("T10221", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10222() As String
            Get
                Return ResourceManager.GetString("T10222", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10223() As String
            Get
                Return ResourceManager.GetString("T10223", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10224() As String
            Get
                Return ResourceManager.GetString("T10224", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10225() As String
            Get
                Return ResourceManager.GetString("T10225", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10226() As String
            Get
                Return ResourceManager.GetString("T10226", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10227() As String
            Get
                Return ResourceManager.GetString("T10227", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10228() As String
            Get
                Return ResourceManager.GetString("T10228", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10229() As String
            Get
                Return ResourceManager.GetString("T10229", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1023() As String
            Get
                Return ResourceManager.GetString("T1023", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10230() As String
            Get
                Return ResourceManager.GetString("T10230", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10231() As String
            Get
                Return ResourceManager.GetString("T10231", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10232() As String
            Get
                Return ResourceManager.GetString("T10232", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10233() As String
            Get
                Return ResourceManager.GetString("T10233", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10234() As String
            Get
                Return ResourceManager.GetString("T10234", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10235() As String
            Get
                Return ResourceManager.GetString("T10235", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10236() As String
            Get
                Return ResourceManager.GetString("T10236", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10237() As String
            Get
                Return ResourceManager.GetString("T10237", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10238() As String
            Get
                Return ResourceManager.GetString("T10238", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10239() As String
            Get
                Return ResourceManager.GetString("T10239", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1024() As String
            Get
                Return ResourceManager.GetString("T1024", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10240() As String
            Get
                Return ResourceManager.GetString("T10240", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10241() As String
            Get
                Return ResourceManager.GetString("T10241", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10242() As String
            Get
                Return ResourceManager.GetString("T10242", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10243() As String
            Get
                Return ResourceManager.GetString("T10243", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10244() As String
            Get
                Return ResourceManager.GetString("T10244", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10245() As String
            Get
                Return ResourceManager.GetString("T10245", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10246() As String
            Get
                Return ResourceManager.GetString("T10246", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10247() As String
            Get
                Return ResourceManager.GetString("T10247", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
