Imports System.ComponentModel
Imports System.Management
Imports System.Globalization

Namespace ROOT.CIMV2

    Public Class OperatingSystem0
        Inherits System.ComponentModel.Component

        ' Private property to hold the WMI namespace in which the class resides.
        Private Shared CreatedWmiNamespace As String = "ROOT\CIMV2"

        ' Private property to hold the name of WMI class which created this class.
        Private Shared CreatedClassName As String = "Win32_OperatingSystem"

        ' Private member variable to hold the ManagementScope which is used by the various
        ' methods.
        Private Shared statMgmtScope As System.Management.ManagementScope = Nothing

        Private PrivateSystemProperties As ManagementSystemProperties

        ' Underlying lateBound WMI object.
        Private PrivateLateBoundObject As System.Management.ManagementObject

        ' Member variable to store the 'automatic commit' behavior for the class.
        Private AutoCommitProp As Boolean

        ' Private variable to hold the embedded property representing the instance.
        Private embeddedObj As System.Management.ManagementBaseObject

        ' The current WMI object used
        Private curObj As System.Management.ManagementBaseObject

        ' Flag indicating if the object is an embedded object.
        Private isEmbedded As Boolean

        ' The default constructor.  Intializes the object to point
        ' to its containing scope (namespace) and relative path
        ' (class name).
        Public Sub New()
            Me.InitializeObject(Nothing, New System.Management.ManagementPath(OperatingSystem0.ConstructPath()), Nothing)
        End Sub

        ' Construct an object using the provided ManagementScope.
        Public Sub New(ByVal mgmtScope As System.Management.ManagementScope)
            Me.InitializeObject(mgmtScope, New System.Management.ManagementPath(OperatingSystem0.ConstructPath()), Nothing)
        End Sub

        ' Construct an object using the provided ObjectGetOptions.
        Public Sub New(ByVal getOptions As System.Management.ObjectGetOptions)
            Me.InitializeObject(Nothing, New System.Management.ManagementPath(OperatingSystem0.ConstructPath()), getOptions)
        End Sub

        ' Construct an object using the provided ManagementScope,
        ' and ObjectGetOptions.
        Public Sub New(ByVal mgmtScope As System.Management.ManagementScope, ByVal getOptions As System.Management.ObjectGetOptions)
            Me.InitializeObject(mgmtScope, New System.Management.ManagementPath(OperatingSystem0.ConstructPath()), getOptions)
        End Sub

        ' Construct an object using the path specified.
        Public Sub New(ByVal path As System.Management.ManagementPath)
            Me.InitializeObject(Nothing, path, Nothing)
        End Sub

        ' Construct an object using the path specified.
        Public Sub New(ByVal mgmtScope As System.Management.ManagementScope, ByVal path As System.Management.ManagementPath, ByVal getOptions As System.Management.ObjectGetOptions)
            Me.InitializeObject(mgmtScope, path, getOptions)
        End Sub

        ' Construct an object using the path specified.
        Public Sub New(ByVal theObject As System.Management.ManagementObject)
            Initialize()
            If CheckIfProperClass(theObject) Then
                PrivateLateBoundObject = theObject
                PrivateSystemProperties = New ManagementSystemProperties(PrivateLateBoundObject)
                curObj = PrivateLateBoundObject
            Else
                Throw New System.ArgumentException("El nombre de clase no coincide.")
            End If
        End Sub

        ' Construct an object using the object specified.
        Public Sub New(ByVal theObject As System.Management.ManagementBaseObject)
            Initialize()
            If CheckIfProperClass(theObject) Then
                embeddedObj = theObject
                PrivateSystemProperties = New ManagementSystemProperties(theObject)
                curObj = embeddedObj
                isEmbedded = True
            Else
                Throw New System.ArgumentException("El nombre de clase no coincide.")
            End If
        End Sub

        ' Property returns the namespace of the WMI class.
        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property OriginatingNamespace() As String
            Get
                Return "ROOT\CIMV2"
            End Get
        End Property

        ' Property returns the class name of the WMI class.
        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property ManagementClassName() As String
            Get
                Dim strRet As String = CreatedClassName
                If (curObj IsNot Nothing) Then
                    If (curObj.ClassPath IsNot Nothing) Then
                        strRet = CType(curObj("__CLASS"), String)
                        If ((strRet Is Nothing) OrElse (strRet Is String.Empty)) Then
                            strRet = CreatedClassName
                        End If
                    End If
                End If
                Return strRet
            End Get
        End Property

        ' Property pointing to an embedded object to get system properties of the
        ' underlying ManagementObject.
        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property SystemProperties() As ManagementSystemProperties
            Get
                Return PrivateSystemProperties
            End Get
        End Property

        ' Property returns an embedded object to get system properties of
        ' the underlying ManagementObject.
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property LateBoundObject() As System.Management.ManagementBaseObject
            Get
                Return curObj
            End Get
        End Property

        ' The ManagementScope of the object.
        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Scope() As System.Management.ManagementScope
            Get
                If (isEmbedded = False) Then
                    Return PrivateLateBoundObject.Scope
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal value As System.Management.ManagementScope)
                If (isEmbedded = False) Then
                    PrivateLateBoundObject.Scope = value
                End If
            End Set
        End Property

        ' Use this property to decide if changes made to WMI object
        ' will automatically be updated in WMI.  Set this property
        ' to TRUE to automatically save changes to WMI.  Set this
        ' to FALSE if you want to make more than one change at a time,
        ' and then commit the changes yourself by calling the
        ' Put() method.
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property AutoCommit() As Boolean
            Get
                Return AutoCommitProp
            End Get
            Set(ByVal value As Boolean)
                AutoCommitProp = value
            End Set
        End Property

        ' The ManagementPath of the underlying WMI object.
        <Browsable(True)>
        Public Property Path() As System.Management.ManagementPath
            Get
                If (isEmbedded = False) Then
                    Return PrivateLateBoundObject.Path
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal value As System.Management.ManagementPath)
                If (isEmbedded = False) Then
                    If (CheckIfProperClass(Nothing, value, Nothing) <> True) Then
                        Throw New System.ArgumentException("El nombre de clase no coincide.")
                    End If
                    PrivateLateBoundObject.Path = value
                End If
            End Set
        End Property

        ' Public static scope property which is used by the various methods.
        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Shared Property StaticScope() As System.Management.ManagementScope
            Get
                Return statMgmtScope
            End Get
            Set(ByVal value As System.Management.ManagementScope)
                statMgmtScope = value
            End Set
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad BootDevice indica el nombre de la unidad de disco desde la que arranca el sistema operativo Win32. " & vbLf & "Ejemplo: \\Device\Harddisk0.")>
        Public ReadOnly Property BootDevice() As String
            Get
                Return CType(curObj("BootDevice"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad BuildNumber indica el número de versión del sistema operativo. Se puede utilizar para proporcionar información más precisa acerca de la versión que la que proporcionan los números de versión del producto" & vbLf & "Ejemplo: 1381")>
        Public ReadOnly Property BuildNumber() As String
            Get
                Return CType(curObj("BuildNumber"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad BuildType indica el tipo de versión utilizado en el sistema operativo. Ejemplos son las versiones comerciales y las versiones de comprobación.")>
        Public ReadOnly Property BuildType() As String
            Get
                Return CType(curObj("BuildType"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Caption es una descripción textual breve (cadena de una línea) del objeto.")>
        Public ReadOnly Property Caption() As String
            Get
                Return CType(curObj("Caption"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad CodeSet indica el valor de página de códigos que utiliza el sistema operativo. Una página de códigos contiene la tabla de caracteres que utiliza el sistema operativo para convertir cadenas de distintos idiomas. El American National Standards Institute (ANSI) enumera los valores que representan páginas de códigos definidas. Si el sistema operativo no utiliza una página de códigos ANSI, el valor se configurará como 0. La cadena CodeSet puede utilizar hasta seis caracteres para definir el valor de la página de códigos." & vbLf & "Ejemplo: 1255.")>
        Public ReadOnly Property CodeSet() As String
            Get
                Return CType(curObj("CodeSet"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad CountryCode indica el código de país o región que utiliza el sistema operativo. Los valores se basan en prefijos telefónicos internacionales (también conocidos como códigos de país o región de IBM). La cadena CountryCode puede utilizar hasta seis caracteres para definir el valor del código de país o región." & vbLf & "Ejemplo: 1 para EE.UU.)")>
        Public ReadOnly Property CountryCode() As String
            Get
                Return CType(curObj("CountryCode"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("CreationClassName indica el nombre de la clase o subclase que se usa en la creación de una instancia. Cuando se usa con las demás propiedades clave de esta clase, esta propiedad permite que se identifiquen de manera única todas las instancias de esta clase y sus subclases.")>
        Public ReadOnly Property CreationClassName() As String
            Get
                Return CType(curObj("CreationClassName"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("CSCreationClassName contiene el nombre de la clase de creación del sistema de ámbito.")>
        Public ReadOnly Property CSCreationClassName() As String
            Get
                Return CType(curObj("CSCreationClassName"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad CSDVersion contiene una cadena terminada en nulo, que indica la versión más reciente del Service Pack instalado en el equipo. Si no hay un Service Pack instalado, el valor de la cadena es NULL. En sistemas que ejecutan Windows 95, esta propiedad contiene una cadena terminada en nulo que proporciona información arbitraria adicional acerca del sistema operativo." & vbLf & "Ejemplo: Service Pack 3.")>
        Public ReadOnly Property CSDVersion() As String
            Get
                Return CType(curObj("CSDVersion"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("CSName contiene el nombre del sistema de ámbito.")>
        Public ReadOnly Property CSName() As String
            Get
                Return CType(curObj("CSName"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsCurrentTimeZoneNull() As Boolean
            Get
                If (curObj("CurrentTimeZone") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("CurrentTimeZone indica el número de minutos en que el sistema operativo está separado de la hora media de Greenwich. El número puede ser positivo, negativo o cero."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property CurrentTimeZone() As Short
            Get
                If (curObj("CurrentTimeZone") Is Nothing) Then
                    Return System.Convert.ToInt16(0)
                Else
                    Return CType(curObj("CurrentTimeZone"), Short)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsDataExecutionPrevention_32BitApplicationsNull() As Boolean
            Get
                If (curObj("DataExecutionPrevention_32BitApplications") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Si es verdadero, indica que las aplicaciones de 32 bits se están ejecutando con la Prevención de ejecución de datos (DEP) aplicada. (es falso si DataExecutionPrevention_Available = false)"),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property DataExecutionPrevention_32BitApplications() As Boolean
            Get
                If (curObj("DataExecutionPrevention_32BitApplications") Is Nothing) Then
                    Return System.Convert.ToBoolean(0)
                Else
                    Return CType(curObj("DataExecutionPrevention_32BitApplications"), Boolean)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsDataExecutionPrevention_AvailableNull() As Boolean
            Get
                If (curObj("DataExecutionPrevention_Available") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Si es verdadero, indica que el hardware es compatible con la tecnología de Prevención de ejecución de datos (DEP) de Windows. La DEP garantiza que todas las ubicaciones de memoria estén marcadas con el atributo de no ejecutable, a menos que la ubicación de memoria contenga explícitamente código ejecutable. Esto puede ayudar a reducir ciertas vulnerabilidades de  seguridad ocasionadas por desbordamientos de búfer. Si la DEP está disponible, las aplicaciones de 64 bits se protegen automáticamente. Use las propiedades DataExecutionPrevention_ para determinar para determinar si la DEP se habilitó para aplicaciones y controladores de 32 bits. "),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property DataExecutionPrevention_Available() As Boolean
            Get
                If (curObj("DataExecutionPrevention_Available") Is Nothing) Then
                    Return System.Convert.ToBoolean(0)
                Else
                    Return CType(curObj("DataExecutionPrevention_Available"), Boolean)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsDataExecutionPrevention_DriversNull() As Boolean
            Get
                If (curObj("DataExecutionPrevention_Drivers") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Si es verdadero, indica que los controladores se están ejecutando con la Prevención de ejecución de datos (DEP) aplicada. (es falso si DataExecutionPrevention_Available = false)"),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property DataExecutionPrevention_Drivers() As Boolean
            Get
                If (curObj("DataExecutionPrevention_Drivers") Is Nothing) Then
                    Return System.Convert.ToBoolean(0)
                Else
                    Return CType(curObj("DataExecutionPrevention_Drivers"), Boolean)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsDataExecutionPrevention_SupportPolicyNull() As Boolean
            Get
                If (curObj("DataExecutionPrevention_SupportPolicy") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("DataExecutionPrevention_SupportPolicy indica cuál de las cuatro configuraciones de Prevención de ejecución de datos (DEP) se aplica. Cada configuración varía de acuerdo con la forma en que DEP se aplica a aplicaciones de 32 bits.  Tenga en cuenta que DEP siempre se aplica al kernel de Windows. Always On (no disponible en la interfaz de usuario) indica que DEP está habilitada para todas las aplicaciones de 32 bits en el equipo, sin excepciones. OptOut indica que DEP está activada de manera predeterminada para todas las aplicaciones de 32 bits, y que un usuario o administrador debe quitar explícitamente la compatibilidad con una aplicación de 32 bits agregándola a una lista de excepciones. OptIn indica que DEP está activada para un número limitado de binarios, el kernel y todos los servicios de Windows, pero desactivada de manera predeterminada para todas las aplicaciones de 32 bits; un usuario o administrador debe elegir explícitamente la configuración AlwaysOn (no disponible en la interfaz de usuario) u OptOut antes de que DEP pueda aplicarse a aplicaciones de 32 bits.  AlwaysOff (no disponible en la interfaz de usuario) indica que DEP está desactivada para todas las aplicaciones de 32 bits en el equipo. "),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property DataExecutionPrevention_SupportPolicy() As DataExecutionPrevention_SupportPolicyValues
            Get
                If (curObj("DataExecutionPrevention_SupportPolicy") Is Nothing) Then
                    Return CType(System.Convert.ToInt32(4), DataExecutionPrevention_SupportPolicyValues)
                Else
                    Return CType(System.Convert.ToInt32(curObj("DataExecutionPrevention_SupportPolicy")), DataExecutionPrevention_SupportPolicyValues)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsDebugNull() As Boolean
            Get
                If (curObj("Debug") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Debug indica si el sistema operativo es una versión comprobada (depurada). Las versiones comprobadas proporcionan comprobación de errores, comprobación de argumentos y código de depuración del sistema. El código adicional en un archivo binario comprobado genera un mensaje de error del depurador de kernel y entra en el depurador. Así se ayuda a determinar inmediatamente la causa y ubicación del error. El rendimiento se resiente en una versión comprobada debido al código adicional que se ejecuta." & vbLf & "Valores: TRUE o FALSE. El valor TRUE indica que se ha instalado la versión de depuración de User.exe."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property Debug() As Boolean
            Get
                If (curObj("Debug") Is Nothing) Then
                    Return System.Convert.ToBoolean(0)
                Else
                    Return CType(curObj("Debug"), Boolean)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Description proporciona una descripción del sistema operativo Windows. Algunas interfaces de usuario (las que permiten modificar esta descripción) limitan su longitud a 48 caracteres.")>
        Public Property Description() As String
            Get
                Return CType(curObj("Description"), String)
            End Get
            Set(ByVal value As String)
                curObj("Description") = value
                If (isEmbedded = False) Then
                    If (AutoCommitProp = True) Then
                        PrivateLateBoundObject.Put()
                    End If
                End If
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsDistributedNull() As Boolean
            Get
                If (curObj("Distributed") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Booleano que indica si el sistema operativo se distribuye a lo largo de varios nodos de equipo. Si es así, estos nodos deben ser agrupados en un clúster."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property Distributed() As Boolean
            Get
                If (curObj("Distributed") Is Nothing) Then
                    Return System.Convert.ToBoolean(0)
                Else
                    Return CType(curObj("Distributed"), Boolean)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsEncryptionLevelNull() As Boolean
            Get
                If (curObj("EncryptionLevel") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad EncryptionLevel especifica si el nivel de cifrado para transacciones seguras es de 40 bits, 128 bits o cifrado de n bits."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property EncryptionLevel() As EncryptionLevelValues
            Get
                If (curObj("EncryptionLevel") Is Nothing) Then
                    Return CType(System.Convert.ToInt32(3), EncryptionLevelValues)
                Else
                    Return CType(System.Convert.ToInt32(curObj("EncryptionLevel")), EncryptionLevelValues)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsForegroundApplicationBoostNull() As Boolean
            Get
                If (curObj("ForegroundApplicationBoost") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad ForegroundApplicationBoost indica el aumento de prioridad proporcionado a la aplicación en primer plano. En sistemas que ejecutan Windows NT 4.0 y Windows 2000, la mejora de aplicaciones se implementa al proporcionar a una aplicación más intervalos de tiempo de ejecución (longitudes de cuanto). El valor 0 de ForegroundApplicationBoost indica que el sistema aumenta la longitud de cuanto en 6, si el valor es 1 aumenta en 12 y si el valor es 2 aumenta en 18. En Windows NT 3.51 y anteriores, la mejora se implementa al aumentar la prioridad de programación. En estos sistemas, la prioridad de programación se aumenta en el valor de esta propiedad. El valor predeterminado es 2."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public Property ForegroundApplicationBoost() As ForegroundApplicationBoostValues
            Get
                If (curObj("ForegroundApplicationBoost") Is Nothing) Then
                    Return CType(System.Convert.ToInt32(3), ForegroundApplicationBoostValues)
                Else
                    Return CType(System.Convert.ToInt32(curObj("ForegroundApplicationBoost")), ForegroundApplicationBoostValues)
                End If
            End Get
            Set(ByVal value As ForegroundApplicationBoostValues)
                If (ForegroundApplicationBoostValues.NULL_ENUM_VALUE = value) Then
                    curObj("ForegroundApplicationBoost") = Nothing
                Else
                    curObj("ForegroundApplicationBoost") = value
                End If
                If (isEmbedded = False) Then
                    If (AutoCommitProp = True) Then
                        PrivateLateBoundObject.Put()
                    End If
                End If
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsFreePhysicalMemoryNull() As Boolean
            Get
                If (curObj("FreePhysicalMemory") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número de kilobytes de memoria física actualmente no utilizado y disponible"),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property FreePhysicalMemory() As ULong
            Get
                If (curObj("FreePhysicalMemory") Is Nothing) Then
                    Return System.Convert.ToUInt64(0)
                Else
                    Return CType(curObj("FreePhysicalMemory"), ULong)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsFreeSpaceInPagingFilesNull() As Boolean
            Get
                If (curObj("FreeSpaceInPagingFiles") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("El número total de Kbytes que se pueden asignar en los archivos de paginación sin causar que ninguna otra página se intercambie. 0 indica que no hay archivos de paginación."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property FreeSpaceInPagingFiles() As ULong
            Get
                If (curObj("FreeSpaceInPagingFiles") Is Nothing) Then
                    Return System.Convert.ToUInt64(0)
                Else
                    Return CType(curObj("FreeSpaceInPagingFiles"), ULong)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsFreeVirtualMemoryNull() As Boolean
            Get
                If (curObj("FreeVirtualMemory") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número de kilobytes de memoria virtual actualmente no utilizado y disponible. Por ejemplo, se puede calcular agregando la cantidad de RAM libre a la cantidad de espacio de paginación libre (por ej., agregando propiedades, FreePhysicalMemory y FreeSpaceInPagingFiles)."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property FreeVirtualMemory() As ULong
            Get
                If (curObj("FreeVirtualMemory") Is Nothing) Then
                    Return System.Convert.ToUInt64(0)
                Else
                    Return CType(curObj("FreeVirtualMemory"), ULong)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsInstallDateNull() As Boolean
            Get
                If (curObj("InstallDate") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad InstallDate es un valor de fecha y hora que indica cuándo se instaló el objeto. La falta de un valor no indica que el objeto no está instalado."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property InstallDate() As System.DateTime
            Get
                If (curObj("InstallDate") IsNot Nothing) Then
                    Return ToDateTime(CType(curObj("InstallDate"), String))
                Else
                    Return System.DateTime.MinValue
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsLargeSystemCacheNull() As Boolean
            Get
                If (curObj("LargeSystemCache") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad LargeSystemCache indica si se optimiza la memoria para aplicaciones (value=0) o para el rendimiento del sistema (value=1)."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property LargeSystemCache() As LargeSystemCacheValues
            Get
                If (curObj("LargeSystemCache") Is Nothing) Then
                    Return CType(System.Convert.ToInt32(2), LargeSystemCacheValues)
                Else
                    Return CType(System.Convert.ToInt32(curObj("LargeSystemCache")), LargeSystemCacheValues)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsLastBootUpTimeNull() As Boolean
            Get
                If (curObj("LastBootUpTime") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Hora de arranque del sistema operativo"),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property LastBootUpTime() As System.DateTime
            Get
                If (curObj("LastBootUpTime") IsNot Nothing) Then
                    Return ToDateTime(CType(curObj("LastBootUpTime"), String))
                Else
                    Return System.DateTime.MinValue
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsLocalDateTimeNull() As Boolean
            Get
                If (curObj("LocalDateTime") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Noción del sistema operativo de la fecha y hora local del día."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property LocalDateTime() As System.DateTime
            Get
                If (curObj("LocalDateTime") IsNot Nothing) Then
                    Return ToDateTime(CType(curObj("LocalDateTime"), String))
                Else
                    Return System.DateTime.MinValue
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Locale indica el identificador de idioma que utiliza el sistema operativo. Un identificador de idioma es la abreviación numérica internacional estándar para un país o región geográfica. Cada idioma tiene un identificador de idioma único (LANGID) que es un valor de 16 bits compuesto por un identificador de idioma principal y un identificador de idioma secundario.")>
        Public ReadOnly Property Locale() As String
            Get
                Return CType(curObj("Locale"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Manufacturer indica el nombre del fabricante del sistema operativo. En sistemas Win32 este valor será Microsoft Corporation.")>
        Public ReadOnly Property Manufacturer() As String
            Get
                Return CType(curObj("Manufacturer"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsMaxNumberOfProcessesNull() As Boolean
            Get
                If (curObj("MaxNumberOfProcesses") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número máximo de contextos de procesos que el sistema operativo puede admitir. Si no hay una máximo fijo, el valor debe ser 0. En sistemas que tienen un máximo fijo, este objeto puede ayudar a diagnosticar errores ocurridos al alcanzar el máximo. Si se desconoce, escriba -1."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property MaxNumberOfProcesses() As UInteger
            Get
                If (curObj("MaxNumberOfProcesses") Is Nothing) Then
                    Return System.Convert.ToUInt32(0)
                Else
                    Return CType(curObj("MaxNumberOfProcesses"), UInteger)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsMaxProcessMemorySizeNull() As Boolean
            Get
                If (curObj("MaxProcessMemorySize") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número máximo de kilobytes de memoria que puede ser asignada a un proceso. Para sistemas operativos sin memoria virtual, este valor es habitualmente igual a la cantidad total de memoria física menos la memoria utilizada por el BIOS y OS. Para algunos sistemas operativos, este valor puede ser infinito - en este caso, se debe escribir 0. En otros casos, este valor puede ser una constante - por ejemplo, 2G o 4G."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property MaxProcessMemorySize() As ULong
            Get
                If (curObj("MaxProcessMemorySize") Is Nothing) Then
                    Return System.Convert.ToUInt64(0)
                Else
                    Return CType(curObj("MaxProcessMemorySize"), ULong)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad MUILanguages indica los idiomas MUI que están instalados en el sistema. " & vbLf & " Ejemplo: es-es.")>
        Public ReadOnly Property MUILanguages() As String()
            Get
                Return CType(curObj("MUILanguages"), String())
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Nombre de una instancia de sistema operativo dentro de un sistema de equipo.")>
        Public ReadOnly Property Name() As String
            Get
                Return CType(curObj("Name"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsNumberOfLicensedUsersNull() As Boolean
            Get
                If (curObj("NumberOfLicensedUsers") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número de licencias de usuario para el sistema operativo. Si es ilimitado, escriba 0. Si se desconoce, escriba -1."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property NumberOfLicensedUsers() As UInteger
            Get
                If (curObj("NumberOfLicensedUsers") Is Nothing) Then
                    Return System.Convert.ToUInt32(0)
                Else
                    Return CType(curObj("NumberOfLicensedUsers"), UInteger)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsNumberOfProcessesNull() As Boolean
            Get
                If (curObj("NumberOfProcesses") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número de contextos de procesos actualmente cargados en un sistema operativo."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property NumberOfProcesses() As UInteger
            Get
                If (curObj("NumberOfProcesses") Is Nothing) Then
                    Return System.Convert.ToUInt32(0)
                Else
                    Return CType(curObj("NumberOfProcesses"), UInteger)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsNumberOfUsersNull() As Boolean
            Get
                If (curObj("NumberOfUsers") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número de sesiones por usuario para el que el sistema operativo almacena información"),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property NumberOfUsers() As UInteger
            Get
                If (curObj("NumberOfUsers") Is Nothing) Then
                    Return System.Convert.ToUInt32(0)
                Else
                    Return CType(curObj("NumberOfUsers"), UInteger)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsOperatingSystemSKUNull() As Boolean
            Get
                If (curObj("OperatingSystemSKU") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad OperatingSystemSKU identifica la SKU del sistema operativo."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property OperatingSystemSKU() As UInteger
            Get
                If (curObj("OperatingSystemSKU") Is Nothing) Then
                    Return System.Convert.ToUInt32(0)
                Else
                    Return CType(curObj("OperatingSystemSKU"), UInteger)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Organization indica el nombre de la organización del usuario registrado (del sistema operativo)." & vbLf & "Ejemplo: Microsoft Corporation.")>
        Public ReadOnly Property Organization() As String
            Get
                Return CType(curObj("Organization"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad OSArchitecture indica la arquitectura del sistema operativo. Ejemplo: 32 bits, Intel de 64 bits, AMD de 64 bits ")>
        Public ReadOnly Property OSArchitecture() As String
            Get
                Return CType(curObj("OSArchitecture"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsOSLanguageNull() As Boolean
            Get
                If (curObj("OSLanguage") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad OSLanguage indica la versión del idioma del sistema operativo que está instalada." & vbLf & "Ejemplo: 0x0807 (alemán, suizo)"),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property OSLanguage() As UInteger
            Get
                If (curObj("OSLanguage") Is Nothing) Then
                    Return System.Convert.ToUInt32(0)
                Else
                    Return CType(curObj("OSLanguage"), UInteger)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsOSProductSuiteNull() As Boolean
            Get
                If (curObj("OSProductSuite") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad OSProductSuite identifica los elementos adicionales instalados y con licencia del sistema operativo."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property OSProductSuite() As OSProductSuiteValues
            Get
                If (curObj("OSProductSuite") Is Nothing) Then
                    Return CType(System.Convert.ToInt32(256), OSProductSuiteValues)
                Else
                    Return CType(System.Convert.ToInt32(curObj("OSProductSuite")), OSProductSuiteValues)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsOSTypeNull() As Boolean
            Get
                If (curObj("OSType") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Un entero que indica el tipo de sistema operativo."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property OSType() As OSTypeValues
            Get
                If (curObj("OSType") Is Nothing) Then
                    Return CType(System.Convert.ToInt32(63), OSTypeValues)
                Else
                    Return CType(System.Convert.ToInt32(curObj("OSType")), OSTypeValues)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Una cadena que describe el fabricante y tipo de sistema operativo - utilizado cuando la propiedad OSType del sistema operativo, se establece como 1 (""Otros""). El formato de la cadena insertada en OtherTypeDescription debe ser similar en formato a las cadenas Values definidas para OSType.  OtherTypeDescription debe establecerse como nulo cuandoOSType es cualquier valor diferente de 1.")>
        Public ReadOnly Property OtherTypeDescription() As String
            Get
                Return CType(curObj("OtherTypeDescription"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsPAEEnabledNull() As Boolean
            Get
                If (curObj("PAEEnabled") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property PAEEnabled() As Boolean
            Get
                If (curObj("PAEEnabled") Is Nothing) Then
                    Return System.Convert.ToBoolean(0)
                Else
                    Return CType(curObj("PAEEnabled"), Boolean)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad PlusProductID contiene el número de identificación de producto del software de mejora del sistema operativo Windows Plus! (si está instalado).")>
        Public ReadOnly Property PlusProductID() As String
            Get
                Return CType(curObj("PlusProductID"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad PlusVersionNumber contiene el número de versión del software de mejora del sistema operativo Windows Plus! (si está instalado).")>
        Public ReadOnly Property PlusVersionNumber() As String
            Get
                Return CType(curObj("PlusVersionNumber"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsPrimaryNull() As Boolean
            Get
                If (curObj("Primary") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Primary determina si éste es el sistema operativo principal." & vbLf & "Valores: TRUE o FALSE. El valor TRUE indica que se trata del sistema operativo principal."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property Primary() As Boolean
            Get
                If (curObj("Primary") Is Nothing) Then
                    Return System.Convert.ToBoolean(0)
                Else
                    Return CType(curObj("Primary"), Boolean)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsProductTypeNull() As Boolean
            Get
                If (curObj("ProductType") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad ProductType ofrece información adicional acerca del sistema. Este miembro puede tener uno de los valores siguientes: " & vbLf & "1 - Estación de trabajo " & vbLf & "2 - Controlador de dominio" & vbLf & "3 - Servidor"),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property ProductType() As ProductTypeValues
            Get
                If (curObj("ProductType") Is Nothing) Then
                    Return CType(System.Convert.ToInt32(0), ProductTypeValues)
                Else
                    Return CType(System.Convert.ToInt32(curObj("ProductType")), ProductTypeValues)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad RegisteredUser indica el nombre del usuario registrado del sistema operativo." & vbLf & "Ejemplo: Juan Santos")>
        Public ReadOnly Property RegisteredUser() As String
            Get
                Return CType(curObj("RegisteredUser"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad SerialNumber indica el número de identificación de serie del producto del equipo." & vbLf & "Ejemplo:10497-OEM-0031416-71674.")>
        Public ReadOnly Property SerialNumber() As String
            Get
                Return CType(curObj("SerialNumber"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsServicePackMajorVersionNull() As Boolean
            Get
                If (curObj("ServicePackMajorVersion") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad ServicePackMajorVersion indica el número de versión principal del Service Pack instalado en el equipo. Si no hay un Service Pack instalado, el valor es cero. ServicePackMajorVersion es válido para equipos que ejecutan Windows 2000 y posteriores (en caso contrario, su valor es NULL)."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property ServicePackMajorVersion() As UShort
            Get
                If (curObj("ServicePackMajorVersion") Is Nothing) Then
                    Return System.Convert.ToUInt16(0)
                Else
                    Return CType(curObj("ServicePackMajorVersion"), UShort)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsServicePackMinorVersionNull() As Boolean
            Get
                If (curObj("ServicePackMinorVersion") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad ServicePackMinorVersion indica el número de versión secundaria del Service Pack instalado en el equipo. Si no hay un Service Pack instalado, el valor es cero. ServicePackMinorVersion es válido para equipos que ejecutan Windows 2000 y posteriores (en caso contrario, su valor es NULL)."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property ServicePackMinorVersion() As UShort
            Get
                If (curObj("ServicePackMinorVersion") Is Nothing) Then
                    Return System.Convert.ToUInt16(0)
                Else
                    Return CType(curObj("ServicePackMinorVersion"), UShort)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsSizeStoredInPagingFilesNull() As Boolean
            Get
                If (curObj("SizeStoredInPagingFiles") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("El número total de kilobytes que se pueden almacenar en los archivos de paginación del sistema operativo. Note que este número no representa el tamaño físico actual del archivo de paginación en disco. 0 indica que no hay archivos de paginación."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property SizeStoredInPagingFiles() As ULong
            Get
                If (curObj("SizeStoredInPagingFiles") Is Nothing) Then
                    Return System.Convert.ToUInt64(0)
                Else
                    Return CType(curObj("SizeStoredInPagingFiles"), ULong)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Status es una cadena que indica el estado actual del objeto. Se pueden definir diversos estados operativos y no operativos. Los estados operativos son ""Correcto"", ""Degradado"" y ""Pred. de error"". ""Pred. de error"" indica que quizá un elemento funcione correctamente pero que anticipe un error en el futuro cercano. Un ejemplo es un disco duro compatible con SMART. También se pueden especificar estados no operativos. Éstos son ""Error"", ""Iniciando"", ""Deteniendo"" y ""Servicio"". El último, ""Servicio"", se podría aplicar durante la creación del reflejo de un disco, la recarga de una lista de permisos de usuarios u otro trabajo administrativo. No todo este trabajo se realiza en línea y no obstante el elemento administrado no es ""Correcto"" ni se encuentra en uno de los otros estados.")>
        Public ReadOnly Property Status() As String
            Get
                Return CType(curObj("Status"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsSuiteMaskNull() As Boolean
            Get
                If (curObj("SuiteMask") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad SuiteMask indica un conjunto de marcadores de bit que identifican los conjuntos de productos disponibles en el sistema. Pueden ser la combinación de los siguientes valores:  " & vbLf & "0 - Windows Server 2003, Small Business Edition " & vbLf & "1 - Windows Server 2003, Enterprise Edition " & vbLf & "2 - Windows Server 2003, Backoffice Edition " & vbLf & "3 - Windows Server 2003, Communications Edition " & vbLf & "4 - Microsoft Terminal Services " & vbLf & "5 - Windows Server 2003, Small Business Edition Restricted " & vbLf & "6 - Windows XP Embedded " & vbLf & "7 - Windows Server 2003, Datacenter Edition " & vbLf & "8 - Un sólo usuario " & vbLf & "9 - Windows XP Home Edition " & vbLf & "10 - Windows Server 2003, Web Edition"),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property SuiteMask() As SuiteMaskValues
            Get
                If (curObj("SuiteMask") Is Nothing) Then
                    Return CType(System.Convert.ToInt32(20), SuiteMaskValues)
                Else
                    Return CType(System.Convert.ToInt32(curObj("SuiteMask")), SuiteMaskValues)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad SystemDevice indica la partición física del disco en que está instalado el sistema operativo.")>
        Public ReadOnly Property SystemDevice() As String
            Get
                Return CType(curObj("SystemDevice"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad SystemDirectory indica el directorio de sistema del sistema operativo." & vbLf & "Ejemplo: C:\WINDOWS\SYSTEM32")>
        Public ReadOnly Property SystemDirectory() As String
            Get
                Return CType(curObj("SystemDirectory"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad SystemDrive contiene la letra de unidad de disco en la que reside el sistema operativo." & vbLf & "Ejemplo: C:")>
        Public ReadOnly Property SystemDrive() As String
            Get
                Return CType(curObj("SystemDrive"), String)
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsTotalSwapSpaceSizeNull() As Boolean
            Get
                If (curObj("TotalSwapSpaceSize") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Espacio total de intercambio, en kilobytes. Este valor puede ser nulo (no especificado) si el espacio de intercambio no se distingue de los archivos de paginación. Sin embargo, algunos sistemas operativos distinguen tales conceptos. Por ejemplo, se pueden ""intercambiar"" procesos enteros en UNIX cuando la lista de páginas disponibles cae y permanece por debajo de una cantidad específica."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property TotalSwapSpaceSize() As ULong
            Get
                If (curObj("TotalSwapSpaceSize") Is Nothing) Then
                    Return System.Convert.ToUInt64(0)
                Else
                    Return CType(curObj("TotalSwapSpaceSize"), ULong)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsTotalVirtualMemorySizeNull() As Boolean
            Get
                If (curObj("TotalVirtualMemorySize") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número de kilobytes de memoria virtual. Por ejemplo, se puede calcular agregando la cantidad de RAM total a la cantidad de espacio de paginación (por ej., agregando la cantidad de memoria en o la agregada por el equipo), a la propiedad SizeStoredInPagingFiles."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property TotalVirtualMemorySize() As ULong
            Get
                If (curObj("TotalVirtualMemorySize") Is Nothing) Then
                    Return System.Convert.ToUInt64(0)
                Else
                    Return CType(curObj("TotalVirtualMemorySize"), ULong)
                End If
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property IsTotalVisibleMemorySizeNull() As Boolean
            Get
                If (curObj("TotalVisibleMemorySize") Is Nothing) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("Número total de memoria física (en Kbytes) disponibles para OperatingSystem. Este valor no indica necesariamente  la cantidad de memoria física real, sino la que se ha informado que está disponible para OperatingSystem."),
         TypeConverter(GetType(WMIValueTypeConverter))>
        Public ReadOnly Property TotalVisibleMemorySize() As ULong
            Get
                If (curObj("TotalVisibleMemorySize") Is Nothing) Then
                    Return System.Convert.ToUInt64(0)
                Else
                    Return CType(curObj("TotalVisibleMemorySize"), ULong)
                End If
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad Version indica el número de versión del sistema operativo." & vbLf & "Ejemplo: 4.0")>
        Public ReadOnly Property Version() As String
            Get
                Return CType(curObj("Version"), String)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         System.ComponentModel.Description("La propiedad WindowsDirectory indica el directorio de Windows del sistema operativo." & vbLf & "Ejemplo: C:\WINDOWS")>
        Public ReadOnly Property WindowsDirectory() As String
            Get
                Return CType(curObj("WindowsDirectory"), String)
            End Get
        End Property

        Private Function CheckIfProperClass(ByVal mgmtScope As System.Management.ManagementScope, ByVal path As System.Management.ManagementPath, ByVal OptionsParam As System.Management.ObjectGetOptions) As Boolean
            If ((path IsNot Nothing) AndAlso (String.Compare(path.ClassName, Me.ManagementClassName, True, CultureInfo.InvariantCulture) = 0)) Then
                Return True
            Else
                Return CheckIfProperClass(New ManagementObject(mgmtScope, path, OptionsParam))
            End If
        End Function

        Private Function CheckIfProperClass(ByVal theObj As System.Management.ManagementBaseObject) As Boolean
            If ((theObj IsNot Nothing) AndAlso (String.Compare(CType(theObj("__CLASS"), String), Me.ManagementClassName, True, CultureInfo.InvariantCulture) = 0)) Then
                Return True
            Else
                Dim parentClasses As System.Array = CType(theObj("__DERIVATION"), System.Array)
                If (parentClasses IsNot Nothing) Then
                    Dim count As Integer = 0
                    count = 0
                    Do While (count < parentClasses.Length)
                        If (String.Compare(CType(parentClasses.GetValue(count), String), Me.ManagementClassName, True, CultureInfo.InvariantCulture) = 0) Then
                            Return True
                        End If
                        count = (count + 1)
                    Loop
                End If
            End If
            Return False
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeCurrentTimeZone() As Boolean
            If (Me.IsCurrentTimeZoneNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeDataExecutionPrevention_32BitApplications() As Boolean
            If (Me.IsDataExecutionPrevention_32BitApplicationsNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeDataExecutionPrevention_Available() As Boolean
            If (Me.IsDataExecutionPrevention_AvailableNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeDataExecutionPrevention_Drivers() As Boolean
            If (Me.IsDataExecutionPrevention_DriversNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeDataExecutionPrevention_SupportPolicy() As Boolean
            If (Me.IsDataExecutionPrevention_SupportPolicyNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeDebug() As Boolean
            If (Me.IsDebugNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property reset sets the property value to NULL.
        Private Sub ResetDescription()
            curObj("Description") = Nothing
            If (isEmbedded = False) Then
                If (AutoCommitProp = True) Then
                    PrivateLateBoundObject.Put()
                End If
            End If
        End Sub

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeDistributed() As Boolean
            If (Me.IsDistributedNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeEncryptionLevel() As Boolean
            If (Me.IsEncryptionLevelNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeForegroundApplicationBoost() As Boolean
            If (Me.IsForegroundApplicationBoostNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property reset sets the property value to NULL.
        Private Sub ResetForegroundApplicationBoost()
            curObj("ForegroundApplicationBoost") = Nothing
            If (isEmbedded = False) Then
                If (AutoCommitProp = True) Then
                    PrivateLateBoundObject.Put()
                End If
            End If
        End Sub

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeFreePhysicalMemory() As Boolean
            If (Me.IsFreePhysicalMemoryNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeFreeSpaceInPagingFiles() As Boolean
            If (Me.IsFreeSpaceInPagingFilesNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeFreeVirtualMemory() As Boolean
            If (Me.IsFreeVirtualMemoryNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Converts a given datetime in DMTF format to a System.DateTime object.
        Public Shared Function ToDateTime(ByVal dmtfDate As String) As System.DateTime

            'Default value
            Dim tmpdatetime As System.DateTime = System.DateTime.MinValue
            Dim year As Integer = tmpdatetime.Year
            Dim month As Integer = tmpdatetime.Month
            Dim day As Integer = tmpdatetime.Day
            Dim hour As Integer = tmpdatetime.Hour
            Dim minute As Integer = tmpdatetime.Minute
            Dim second As Integer = tmpdatetime.Second
            Dim ticks As Long = 0
            Dim dmtf As String = dmtfDate
            Dim datetime As System.DateTime = System.DateTime.MinValue
            Dim tempString As String = String.Empty
            If (dmtf Is Nothing) Then
                Throw New System.ArgumentOutOfRangeException()
            End If
            If (dmtf.Length = 0) Then
                Throw New System.ArgumentOutOfRangeException()
            End If
            If (dmtf.Length <> 25) Then
                Throw New System.ArgumentOutOfRangeException()
            End If
            Try
                tempString = dmtf.Substring(0, 4)
                If ("****" <> tempString) Then
                    year = Integer.Parse(tempString)
                End If
                tempString = dmtf.Substring(4, 2)
                If ("**" <> tempString) Then
                    month = Integer.Parse(tempString)
                End If
                tempString = dmtf.Substring(6, 2)
                If ("**" <> tempString) Then
                    day = Integer.Parse(tempString)
                End If
                tempString = dmtf.Substring(8, 2)
                If ("**" <> tempString) Then
                    hour = Integer.Parse(tempString)
                End If
                tempString = dmtf.Substring(10, 2)
                If ("**" <> tempString) Then
                    minute = Integer.Parse(tempString)
                End If
                tempString = dmtf.Substring(12, 2)
                If ("**" <> tempString) Then
                    second = Integer.Parse(tempString)
                End If
                tempString = dmtf.Substring(15, 6)
                If ("******" <> tempString) Then
                    ticks = (Long.Parse(tempString) * CType(10, Long))
                End If
                If ((year < 0) OrElse (month < 0) OrElse (day < 0) OrElse (hour < 0) OrElse (minute < 0) OrElse (minute < 0) OrElse (second < 0) OrElse (ticks < 0)) Then
                    Throw New System.ArgumentOutOfRangeException()
                End If
            Catch e As System.Exception
                Throw New System.ArgumentOutOfRangeException(Nothing, e.Message)
            End Try
            datetime = New System.DateTime(year, month, day, hour, minute, second, 0)
            datetime = datetime.AddTicks(ticks)
            Dim tickOffset As System.TimeSpan = System.TimeZone.CurrentTimeZone.GetUtcOffset(datetime)
            Dim UTCOffset As Integer = 0
            Dim OffsetToBeAdjusted As Integer = 0
            Dim OffsetMins As Long = CType((tickOffset.Ticks / System.TimeSpan.TicksPerMinute), Long)
            tempString = dmtf.Substring(22, 3)
            If (tempString <> "******") Then
                tempString = dmtf.Substring(21, 4)
                Try
                    UTCOffset = Integer.Parse(tempString)
                Catch e As System.Exception
                    Throw New System.ArgumentOutOfRangeException(Nothing, e.Message)
                End Try
                OffsetToBeAdjusted = CType((OffsetMins - UTCOffset), Integer)
                datetime = datetime.AddMinutes(CType(OffsetToBeAdjusted, Double))
            End If
            Return datetime
        End Function

        ' Converter from a System.DateTime value to DMTF datetime.
        Public Shared Function ToDmtfDateTime(ByVal [date] As System.DateTime) As String
            Dim utcString As String = String.Empty
            Dim tickOffset As System.TimeSpan = System.TimeZone.CurrentTimeZone.GetUtcOffset([date])
            Dim OffsetMins As Long = CType((tickOffset.Ticks / System.TimeSpan.TicksPerMinute), Long)
            If (System.Math.Abs(OffsetMins) > 999) Then
                [date] = [date].ToUniversalTime()
                utcString = "+000"
            Else
                If (tickOffset.Ticks >= 0) Then
                    utcString = String.Concat("+", CType((tickOffset.Ticks / System.TimeSpan.TicksPerMinute), Long).ToString().PadLeft(3, "0"c))
                Else
                    Dim strTemp As String = OffsetMins.ToString()
                    utcString = String.Concat("-", strTemp.Substring(1, (strTemp.Length - 1)).PadLeft(3, "0"c))
                End If
            End If
            Dim dmtfDateTime As String = ([date].Year.ToString().PadLeft(4, "0"c) + [date].Month.ToString().PadLeft(2, "0"c) _
                        + [date].Day.ToString().PadLeft(2, "0"c) _
                        + [date].Hour.ToString().PadLeft(2, "0"c) _
                        + [date].Minute.ToString().PadLeft(2, "0"c) _
                        + [date].Second.ToString().PadLeft(2, "0"c) _
                        + ".")
            Dim dtTemp As System.DateTime = New System.DateTime([date].Year, [date].Month, [date].Day, [date].Hour, [date].Minute, [date].Second, 0)
            Dim microsec As Long = CType(((([date].Ticks - dtTemp.Ticks) * 1000) / System.TimeSpan.TicksPerMillisecond), Long)
            Dim strMicrosec As String = microsec.ToString()
            If (strMicrosec.Length > 6) Then
                strMicrosec = strMicrosec.Substring(0, 6)
            End If
            dmtfDateTime = (dmtfDateTime + strMicrosec.PadLeft(6, "0"c) + utcString)
            Return dmtfDateTime
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeInstallDate() As Boolean
            If (Me.IsInstallDateNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeLargeSystemCache() As Boolean
            If (Me.IsLargeSystemCacheNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeLastBootUpTime() As Boolean
            If (Me.IsLastBootUpTimeNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeLocalDateTime() As Boolean
            If (Me.IsLocalDateTimeNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeMaxNumberOfProcesses() As Boolean
            If (Me.IsMaxNumberOfProcessesNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeMaxProcessMemorySize() As Boolean
            If (Me.IsMaxProcessMemorySizeNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeNumberOfLicensedUsers() As Boolean
            If (Me.IsNumberOfLicensedUsersNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeNumberOfProcesses() As Boolean
            If (Me.IsNumberOfProcessesNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeNumberOfUsers() As Boolean
            If (Me.IsNumberOfUsersNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeOperatingSystemSKU() As Boolean
            If (Me.IsOperatingSystemSKUNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeOSLanguage() As Boolean
            If (Me.IsOSLanguageNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeOSProductSuite() As Boolean
            If (Me.IsOSProductSuiteNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeOSType() As Boolean
            If (Me.IsOSTypeNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializePAEEnabled() As Boolean
            If (Me.IsPAEEnabledNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializePrimary() As Boolean
            If (Me.IsPrimaryNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeProductType() As Boolean
            If (Me.IsProductTypeNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeServicePackMajorVersion() As Boolean
            If (Me.IsServicePackMajorVersionNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeServicePackMinorVersion() As Boolean
            If (Me.IsServicePackMinorVersionNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeSizeStoredInPagingFiles() As Boolean
            If (Me.IsSizeStoredInPagingFilesNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeSuiteMask() As Boolean
            If (Me.IsSuiteMaskNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeTotalSwapSpaceSize() As Boolean
            If (Me.IsTotalSwapSpaceSizeNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeTotalVirtualMemorySize() As Boolean
            If (Me.IsTotalVirtualMemorySizeNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Property setter returns a boolean value -
        ' TRUE if the property value should be serialized.
        Private Function ShouldSerializeTotalVisibleMemorySize() As Boolean
            If (Me.IsTotalVisibleMemorySizeNull = False) Then
                Return True
            Else
                Return False
            End If
        End Function

        ' Commits the object to disk if the object is not an embedded object.
        ' If the object is an embedded object (ie, retrieved as a property of another
        ' object), then the containing object must be committed to see the changes.
        <Browsable(True)>
        Public Sub CommitObject()
            If (isEmbedded = False) Then
                PrivateLateBoundObject.Put()
            End If
        End Sub

        ' Commits the object to disk with the specified PutOptions if the object is not an embedded object.
        ' If the object is an embedded object (ie, retrieved as a property of another
        ' object), then the containing object must be committed to see the changes.
        <Browsable(True)>
        Public Sub CommitObject(ByVal putOptions As System.Management.PutOptions)
            If (isEmbedded = False) Then
                PrivateLateBoundObject.Put(putOptions)
            End If
        End Sub

        ' Private method to perform the object initialization.
        Private Sub Initialize()
            AutoCommitProp = True
            isEmbedded = False
        End Sub

        ' Returns the path of the single operating system instance.
        Private Shared Function ConstructPath() As String
            Return "ROOT\CIMV2:Win32_OperatingSystem=@"
        End Function

        ' Private method to perform object initialization.
        Private Sub InitializeObject(ByVal mgmtScope As System.Management.ManagementScope, ByVal path As System.Management.ManagementPath, ByVal getOptions As System.Management.ObjectGetOptions)
            Initialize()
            If ((path IsNot Nothing) AndAlso (CheckIfProperClass(mgmtScope, path, getOptions) <> True)) Then
                Throw New System.ArgumentException("El nombre de clase no coincide.")
            End If
            PrivateLateBoundObject = New System.Management.ManagementObject(mgmtScope, path, getOptions)
            PrivateSystemProperties = New ManagementSystemProperties(PrivateLateBoundObject)
            curObj = PrivateLateBoundObject
        End Sub

        ' Factory method for creating a new object. This pattern allows early binding
        ' to the typed object.
        <Browsable(True)>
        Public Shared Function CreateInstance() As OperatingSystem0
            Dim mgmtScope As System.Management.ManagementScope = Nothing
            If (statMgmtScope Is Nothing) Then
                mgmtScope = New System.Management.ManagementScope()
                mgmtScope.Path.NamespacePath = CreatedWmiNamespace
            Else
                mgmtScope = statMgmtScope
            End If
            Dim mgmtPath As System.Management.ManagementPath = New System.Management.ManagementPath(CreatedClassName)
            Dim tmpMgmtClass As System.Management.ManagementClass = New System.Management.ManagementClass(mgmtScope, mgmtPath, Nothing)
            Return New OperatingSystem0(tmpMgmtClass.CreateInstance())
        End Function

        <Browsable(True)>
        Public Sub Delete()
            PrivateLateBoundObject.Delete()
        End Sub

        ' Method to reboot the operating system immediately without notifying users or allowing
        ' applications to close gracefully.
        Public Function Reboot() As UInteger
            If (isEmbedded = False) Then
                Dim inParams As System.Management.ManagementBaseObject = Nothing
                Dim enableprivs As Boolean = PrivateLateBoundObject.Scope.Options.EnablePrivileges
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = True
                Dim outParams As System.Management.ManagementBaseObject = PrivateLateBoundObject.InvokeMethod("Reboot", inParams, Nothing)
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = enableprivs
                Return System.Convert.ToUInt32(outParams.Properties("ReturnValue").Value)
            Else
                Return System.Convert.ToUInt32(0)
            End If
        End Function

        ' Method to set the local date and time of the operating system. The LocalDateTime
        ' parameter is an optional date and time value to which the operating system is
        ' to be set.
        Public Function SetDateTime(ByVal LocalDateTime As System.DateTime) As UInteger
            If (isEmbedded = False) Then
                Dim inParams As System.Management.ManagementBaseObject = Nothing
                Dim enableprivs As Boolean = PrivateLateBoundObject.Scope.Options.EnablePrivileges
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = True
                inParams = PrivateLateBoundObject.GetMethodParameters("SetDateTime")
                inParams("LocalDateTime") = ToDmtfDateTime(LocalDateTime)
                Dim outParams As System.Management.ManagementBaseObject = PrivateLateBoundObject.InvokeMethod("SetDateTime", inParams, Nothing)
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = enableprivs
                Return System.Convert.ToUInt32(outParams.Properties("ReturnValue").Value)
            Else
                Return System.Convert.ToUInt32(0)
            End If
        End Function

        ' Method to perform an orderly shutdown of the operating system, without powering
        ' off the computer.
        Public Function Shutdown() As UInteger
            If (isEmbedded = False) Then
                Dim inParams As System.Management.ManagementBaseObject = Nothing
                Dim enableprivs As Boolean = PrivateLateBoundObject.Scope.Options.EnablePrivileges
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = True
                Dim outParams As System.Management.ManagementBaseObject = PrivateLateBoundObject.InvokeMethod("Shutdown", inParams, Nothing)
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = enableprivs
                Return System.Convert.ToUInt32(outParams.Properties("ReturnValue").Value)
            Else
                Return System.Convert.ToUInt32(0)
            End If
        End Function

        ' Method to close all the hardware and operating system processes, and restart the
        ' computer.
        Public Function Win32Shutdown(ByVal Flags As Integer, ByVal Reserved As Integer) As UInteger
            If (isEmbedded = False) Then
                Dim inParams As System.Management.ManagementBaseObject = Nothing
                Dim enableprivs As Boolean = PrivateLateBoundObject.Scope.Options.EnablePrivileges
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = True
                inParams = PrivateLateBoundObject.GetMethodParameters("Win32Shutdown")
                inParams("Flags") = Flags
                inParams("Reserved") = Reserved
                Dim outParams As System.Management.ManagementBaseObject = PrivateLateBoundObject.InvokeMethod("Win32Shutdown", inParams, Nothing)
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = enableprivs
                Return System.Convert.ToUInt32(outParams.Properties("ReturnValue").Value)
            Else
                Return System.Convert.ToUInt32(0)
            End If
        End Function

        ' Method to close all the hardware and operating system processes, and restart the
        ' computer with a tracking mechanism
        Public Function Win32ShutdownTracker(ByVal Comment As String, ByVal Flags As Integer, ByVal ReasonCode As UInteger, ByVal Timeout As UInteger) As UInteger
            If (isEmbedded = False) Then
                Dim inParams As System.Management.ManagementBaseObject = Nothing
                Dim enableprivs As Boolean = PrivateLateBoundObject.Scope.Options.EnablePrivileges
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = True
                inParams = PrivateLateBoundObject.GetMethodParameters("Win32ShutdownTracker")
                inParams("Comment") = Comment
                inParams("Flags") = Flags
                inParams("ReasonCode") = ReasonCode
                inParams("Timeout") = Timeout
                Dim outParams As System.Management.ManagementBaseObject = PrivateLateBoundObject.InvokeMethod("Win32ShutdownTracker", inParams, Nothing)
                PrivateLateBoundObject.Scope.Options.EnablePrivileges = enableprivs
                Return System.Convert.ToUInt32(outParams.Properties("ReturnValue").Value)
            Else
                Return System.Convert.ToUInt32(0)
            End If
        End Function

        ' Custom ValueType Property Converter class
        Public Class WMIValueTypeConverter
            Inherits TypeConverter

            Private baseConverter As TypeConverter

            Private baseType As System.Type

            Public Sub New(ByVal inBaseType As System.Type)
                baseConverter = TypeDescriptor.GetConverter(inBaseType)
                baseType = inBaseType
            End Sub

            Public Overrides Function CanConvertFrom(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal srcType As System.Type) As Boolean
                Return baseConverter.CanConvertFrom(context, srcType)
            End Function

            Public Overrides Function CanConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal destinationType As System.Type) As Boolean
                Return baseConverter.CanConvertTo(context, destinationType)
            End Function

            Public Overrides Function ConvertFrom(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object) As Object
                Return baseConverter.ConvertFrom(context, culture, value)
            End Function

            Public Overrides Function CreateInstance(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal dictionary As System.Collections.IDictionary) As Object
                Return baseConverter.CreateInstance(context, dictionary)
            End Function

            Public Overrides Function GetCreateInstanceSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
                Return baseConverter.GetCreateInstanceSupported(context)
            End Function

            Public Overrides Function GetProperties(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal value As Object, ByVal attributeVar() As System.Attribute) As PropertyDescriptorCollection
                Return baseConverter.GetProperties(context, value, attributeVar)
            End Function

            Public Overrides Function GetPropertiesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
                Return baseConverter.GetPropertiesSupported(context)
            End Function

            Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
                Return baseConverter.GetStandardValues(context)
            End Function

            Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
                Return baseConverter.GetStandardValuesExclusive(context)
            End Function

            Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
                Return baseConverter.GetStandardValuesSupported(context)
            End Function

            Public Overrides Function ConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
                If (baseType.BaseType Is GetType(System.Enum)) Then
                    If (value.GetType() Is destinationType) Then
                        Return value
                    End If
                    If ((value Is Nothing) AndAlso ((context IsNot Nothing) AndAlso (context.PropertyDescriptor.ShouldSerializeValue(context.Instance) = False))) Then
                        Return "NULL_ENUM_VALUE"
                    End If
                    Return baseConverter.ConvertTo(context, culture, value, destinationType)
                End If
                If ((baseType Is GetType(Boolean)) AndAlso (baseType.BaseType Is GetType(System.ValueType))) Then
                    If ((value Is Nothing) AndAlso ((context IsNot Nothing) AndAlso (context.PropertyDescriptor.ShouldSerializeValue(context.Instance) = False))) Then
                        Return ""
                    End If
                    Return baseConverter.ConvertTo(context, culture, value, destinationType)
                End If
                If ((context IsNot Nothing) AndAlso (context.PropertyDescriptor.ShouldSerializeValue(context.Instance) = False)) Then
                    Return ""
                End If
                Return baseConverter.ConvertTo(context, culture, value, destinationType)
            End Function
        End Class

        ' Class representing embedded property having system properies for the underlying WMI object.
        <TypeConverter(GetType(ExpandableObjectConverter))>
        Public Class ManagementSystemProperties

            Private PrivateLateBoundObject As System.Management.ManagementBaseObject

            Public Sub New(ByVal ManagedObject As System.Management.ManagementBaseObject)
                PrivateLateBoundObject = ManagedObject
            End Sub

            <Browsable(True)>
            Public ReadOnly Property GENUS() As Integer
                Get
                    Return CType(PrivateLateBoundObject("__GENUS"), Integer)
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property [CLASS]() As String
                Get
                    Return CType(PrivateLateBoundObject("__CLASS"), String)
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property SUPERCLASS() As String
                Get
                    Return CType(PrivateLateBoundObject("__SUPERCLASS"), String)
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property DYNASTY() As String
                Get
                    Return CType(PrivateLateBoundObject("__DYNASTY"), String)
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property RELPATH() As String
                Get
                    Return CType(PrivateLateBoundObject("__RELPATH"), String)
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property PROPERTY_COUNT() As Integer
                Get
                    Return CType(PrivateLateBoundObject("__PROPERTY_COUNT"), Integer)
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property DERIVATION() As String()
                Get
                    Return CType(PrivateLateBoundObject("__DERIVATION"), String())
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property SERVER() As String
                Get
                    Return CType(PrivateLateBoundObject("__SERVER"), String)
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property [NAMESPACE]() As String
                Get
                    Return CType(PrivateLateBoundObject("__NAMESPACE"), String)
                End Get
            End Property

            <Browsable(True)>
            Public ReadOnly Property PATH() As String
                Get
                    Return CType(PrivateLateBoundObject("__PATH"), String)
                End Get
            End Property
        End Class

        Public Enum DataExecutionPrevention_SupportPolicyValues As Integer

            Always_Off = 0

            Always_On = 1

            Opt_In = 2

            Opt_Out = 3

            NULL_ENUM_VALUE = 4
        End Enum

        Public Enum EncryptionLevelValues As Integer

            Val_40_bits = 0

            Val_128_bits = 1

            N_bits = 2

            NULL_ENUM_VALUE = 3
        End Enum

        Public Enum ForegroundApplicationBoostValues As Integer

            Ninguna = 0

            Mínimo = 1

            Máximo = 2

            NULL_ENUM_VALUE = 3
        End Enum

        Public Enum LargeSystemCacheValues As Integer

            Optimizar_para_aplicaciones = 0

            Optimizar_para_rendimiento_del_sistema = 1

            NULL_ENUM_VALUE = 2
        End Enum

        Public Enum OSProductSuiteValues As Integer

            Small_Business = 1

            Empresa = 2

            BackOffice = 4

            Communication_Server = 8

            Terminal_Server = 16

            Small_Business_Restringido_ = 32

            NT_incrustado = 64

            Centro_de_datos = 128

            NULL_ENUM_VALUE = 256
        End Enum

        Public Enum OSTypeValues As Integer

            Desconocido = 0

            Otros = 1

            MACOS = 2

            ATTUNIX = 3

            DGUX = 4

            DECNT = 5

            Digital_Unix = 6

            OpenVMS = 7

            HPUX = 8

            AIX = 9

            MVS = 10

            OS400 = 11

            OS_2 = 12

            JAVAVM = 13

            MSDOS = 14

            WIN3x = 15

            WIN95 = 16

            WIN98 = 17

            WINNT = 18

            WINCE = 19

            FENVIVIA3000 = 20

            NetWare = 21

            OSF = 22

            DC_OS = 23

            Reliant_UNIX = 24

            SCO_UnixWare = 25

            SCO_OpenServer = 26

            Sucesivo = 27

            IRIX = 28

            Solaris = 29

            SunOS = 30

            U6000 = 31

            ASERIES = 32

            TandemNSK = 33

            TandemNT = 34

            BS2000 = 35

            LINUX = 36

            Lynx = 37

            XENIX = 38

            VM_ESA = 39

            Interactive_UNIX = 40

            BSDUNIX = 41

            FreeBSD = 42

            NetBSD = 43

            Hurd_GNU = 44

            OS9 = 45

            MACH_Kernel = 46

            Inferno = 47

            QNX = 48

            EPOC = 49

            IxWorks = 50

            VxWorks = 51

            MiNT = 52

            BeOS = 53

            HP_MPE = 54

            NextStep = 55

            PalmPilot = 56

            Rhapsody = 57

            Windows_2000 = 58

            Dedicado = 59

            OS_390 = 60

            VSE = 61

            TPF = 62

            NULL_ENUM_VALUE = 63
        End Enum

        Public Enum ProductTypeValues As Integer

            Estación_de_trabajo = 1

            Controlador_de_dominio = 2

            Servidor = 3

            NULL_ENUM_VALUE = 0
        End Enum

        Public Enum SuiteMaskValues As Integer

            Windows_Server_2003_Small_Business_Edition = 0

            Windows_Server_2003_Enterprise_Edition = 1

            Windows_Server_2003_Backoffice_Edition = 2

            Windows_Server_2003_Communications_Edition = 3

            Microsoft_Terminal_Services = 4

            Windows_Server_2003_Small_Business_Edition_Restricted = 5

            Windows_XP_Embedded = 6

            Windows_Server_2003_Datacenter_Edition = 7

            Un_solo_usuario = 8

            Windows_XP_Home_Edition = 9

            Windows_Server_2003_Web_Edition = 10

            NULL_ENUM_VALUE = 20
        End Enum
    End Class
End Namespace
