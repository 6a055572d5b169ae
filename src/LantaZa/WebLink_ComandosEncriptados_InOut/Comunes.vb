' Serializable request and response classes for the web service commands: room design, room table
' state, dashboard data, and the update and delete operations for programmed prices. Each wsInput
' class carries the call's parameters, and each wsOutput class carries the result along with an
' ErrorMessage. RoomDesignData gathers tables and decorative objects, which share position and
' size through a common base class. Dashboard output is a tree of DashboardItem nodes.
Namespace WebLink_ComandosEncriptados_InOut
    <Serializable>
    Public Class wsOutputUpdateProgramedPricesConfiguration
        Public Property ErrorMessage As String
    End Class
    <Serializable>
    Public Class wsInputDeleteProgramedPricesConfiguration


    End Class

    <Serializable>
    Public Class wsOutputDeleteProgramedPricesConfiguration
        ''' <summary>
        ''' ProcessComplete is False unless the handler sets it.
        ''' </summary>
        Public Property ProcessComplete As Boolean
        Public Property ErrorMessage As String
    End Class
    <Serializable>
    Public Class wsInputGetRoomDesign
        Public Property RoomCode As Integer
        Public Property ImageBasePath As String
        ''' <summary>
        ''' Rotate defaults to False, so a request that omits it asks for the unrotated design.
        ''' </summary>
        Public Property Rotate As Boolean = False
    End Class

    <Serializable>
    Public Class wsOutputGetRoomDesign
        Public Property DesignData As RoomDesignData
        Public Property ErrorMessage As String
    End Class
    <Serializable>
    Public Class wsInputGetRoomState

        Public Property RoomCode As Integer
        ''' <summary>
        ''' Date.Now is evaluated when each instance is constructed, so an unset QueryDate is the
        ''' local time of creation rather than a fixed date.
        ''' </summary>
        Public Property QueryDate As Date = Date.Now
    End Class

    <Serializable>
    Public Class wsOutputGetRoomState
        Public Property TablesState As IEnumerable(Of RoomDesignData_TableState)
        Public Property ErrorMessage As String
    End Class
    <Serializable>
    Public Class RoomDesignData
        Public Property numSalon As Integer
        Public Property descripcion As String
        Public Property lMesas As IEnumerable(Of RoomDesignData_Tables)
        Public Property lObjetosDisenyo As IEnumerable(Of RoomDesignData_Objects)
        Public Property girar As Boolean
        Public Property strColorOcupada As String
        Public Property strColorComprobante As String
        Public Property strColorFacturada As String
        Public Property strColorFondoHEX As String
        Public Property rutaFondo As String
        Public tipoFondo As Integer
        Public Property ancho As Double
        Public Property alto As Double
    End Class

    ''' <summary>
    ''' Position and size are held as Integer and inherited by both tables and design objects, while
    ''' the room's own ancho and alto are Double.
    ''' </summary>
    <Serializable>
    Public Class RoomDesignData_ObjBase
        Public Property x As Integer
        Public Property y As Integer
        Public Property ancho As Integer
        Public Property alto As Integer
    End Class

    <Serializable>
    Public Class RoomDesignData_Tables
        Inherits RoomDesignData_ObjBase
        Public Property nummesa As Integer
        Public Property tamanyoBase As Integer
        Public Property forma As Integer
        Public Property cubiertos As Integer
        Public Property orientacion As Integer
    End Class

    <Serializable>
    Public Class RoomDesignData_Objects
        Inherits RoomDesignData_ObjBase
        Public Property colorborde As String
        Public Property anchoborde As Integer
        Public Property tipoborde As String
        Public Property fondohtml As String
    End Class

    <Serializable>
    Public Class RoomDesignData_TableState
        Public Property numMesa As Integer
        Public Property estado As Integer
        Public Property juntada As Boolean
        Public Property reservada As Boolean
        Public Property mesaPrincipal As Integer

    End Class
    <Serializable>
    Public Class wsInputGetDashboardData
        Public Property OrigenComanda As WebLink_Enums.OrigenComanda = WebLink_Enums.OrigenComanda.Todos
        Public Property Salon As Integer = 0
        Public Property FechaConsultaIni As Date? = Nothing
        Public Property FechaConsultaFin As Date? = Nothing
    End Class
    <Serializable>
    Public Class wsOutputGetDashboardData
        ''' <summary>
        ''' Items and ErrorMessage are initialised, so a fresh response has an empty list and an
        ''' empty string rather than Nothing.
        ''' </summary>
        Public Property Items As List(Of DashboardItem) = New List(Of DashboardItem)
        Public Property ErrorMessage As String = ""
        ''' <summary>
        ''' The ticks of local midnight are reused with Kind set to Utc, which relabels the time
        ''' without converting it. Local midnight of a given day therefore becomes 00:00 UTC of the
        ''' same calendar day, whatever the machine's offset.
        ''' </summary>
        Public Property ActualDateInRemoteSystem As Date = New Date(Date.Today.Ticks, DateTimeKind.Utc)
    End Class
    <Serializable>
    Public Class DashboardItem
        Public Property Titulo As String = ""
        Public Property Subtitulo As String = ""
        Public Property Pie As String = ""
        ''' <summary>
        ''' Items nests further DashboardItem nodes, and a node with an empty Items list ends its
        ''' branch.
        ''' </summary>
        Public Property Items As List(Of DashboardItem) = New List(Of DashboardItem)
        Public Property GridItem As DashboardGridDataItem = New DashboardGridDataItem
        Public Property ChartItems As List(Of Weblink_Charts.Chart) = New List(Of Weblink_Charts.Chart)
    End Class
    <Serializable>
    Public Class DashboardDataItem
        Public Property Descripcion As String = ""
        Public Property Valor As Decimal = 0D
        ''' <summary>
        ''' Unlike Descripcion, this property has no initializer and stays Nothing until it is set.
        ''' </summary>
        Public Property ValorCadenaConFormato As String
        Public Property Presentacion As WebLink_Enums.PresentacionValor = WebLink_Enums.PresentacionValor.CadenaSimple
    End Class
    <Serializable>
    Public Class DatosGrid
        Public Property Tipo As String = ""
        Public Property Importe1 As Decimal
        Public Property Importe2 As Decimal
        Public Property Importe3 As Decimal
        ''' <summary>
        ''' Nothing in this class derives Total from the three amounts, so whoever fills the row
        ''' sets it.
        ''' </summary>
        Public Property Total As Decimal
    End Class
End Namespace
