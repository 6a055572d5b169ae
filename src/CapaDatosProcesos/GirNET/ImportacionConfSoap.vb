' Client contract for the GirNET ImportacionConf SOAP service, in which every operation uses
' XmlSerializer formatting and serializes faults the same way. Read calls return a DataSet, Date,
' String or Centro array, and upload calls send arrays of one record type and get a Boolean back.
' Most calls carry aplicacion, usuario and pass as plain parameters, so those values travel in
' each message body. The upload methods and FinProceso take a procesoId String, the same type that
' InicioProceso returns. The contract itself enforces no call order. ConfigurationName ties it to
' an endpoint entry in configuration.
#Region "Enumerados"

Namespace GirNET

   ''' <summary>
    ''' Endpoint de servicio ixverendor de GIRNET
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="https://mapal0001.net/", ConfigurationName:="GirNET.ImportacionConfSoap")>  _
    Public Interface ImportacionConfSoap
        
        ''' <summary>
        ''' Takes restauranteId plus the credentials and returns a single Date; it needs no
        ''' procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/UltimaSesionValidada", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UltimaSesionValidada(ByVal restauranteId As Integer, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Date
        
        ''' <summary>
        ''' The only Sub in the contract and the only call that takes just pass. It is not marked
        ''' one-way, so the client still waits for the service's reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/EmailSend", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub EmailSend(ByVal pass As String)
        
        ''' <summary>
        ''' The only operation that takes a single request object instead of separate parameters, so
        ''' everything it needs must be set on NetDailySalesRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaNetaDiaNegocio", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaNetaDiaNegocio(ByVal request As NetDailySalesRequest) As NetDailySalesResponse
        
        ''' <summary>
        ''' Net sales for one restaurant over inicio to fin, returned as a DataSet whose tables are
        ''' defined by the reply and not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaNetaPeriodo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaNetaPeriodo(ByVal inicio As Date, ByVal fin As Date, ByVal restauranteId As Integer, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameter order and types as VentaNetaPeriodo, so calling one in place of the other
        ''' compiles without error; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaBrutaPeriodo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaBrutaPeriodo(ByVal inicio As Date, ByVal fin As Date, ByVal restauranteId As Integer, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only the credentials, so no restaurant or date narrows the returned DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/CentrosGrupos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CentrosGrupos(ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Here fecha comes after the credentials, unlike the period methods where the dates come
        ''' first, so positional calls must follow this order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/RecetasPorGrupos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RecetasPorGrupos(ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String, ByVal fecha As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as RecetasPorGrupos; only the Action tells the service which data to
        ''' return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/RecetasDetalle", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RecetasDetalle(ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String, ByVal fecha As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' The only call with a Boolean input; tipoVenta comes after the credentials, as fecha does
        ''' in the recipe calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/Articulos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Articulos(ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String, ByVal tipoVenta As Boolean) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a fechaInicio and fechaFin pair after the credentials, the opposite placement to
        ''' VentaNetaPeriodo, whose dates come first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/Recetas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Recetas(ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String, ByVal fechaInicio As Date, ByVal fechaFin As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String for one restaurant and business day. That String has the same type as
        ''' the procesoId that the upload methods and FinProceso take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/InicioProceso", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InicioProceso(ByVal restauranteId As Integer, ByVal diaNegocio As Date, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As String
        
        ''' <summary>
        ''' First of the upload calls. Each takes procesoId, an array of one record type and the
        ''' credentials, and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaDetallada", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaDetallada(ByVal procesoId As String, ByVal registro() As VentaDetallada, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Upload of VentaTotal records under a procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaTotal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaTotal(ByVal procesoId As String, ByVal registro() As VentaTotal, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Upload of VentaMediasHoras records under a procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaMediasHoras", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaMediasHoras(ByVal procesoId As String, ByVal registro() As VentaMediasHoras, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Upload of VentaMediasHorasTotales records; the array type differs from VentaMediasHoras,
        ''' so the two are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaMediasHorasTotales", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaMediasHorasTotales(ByVal procesoId As String, ByVal registro() As VentaMediasHorasTotales, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Unlike the other uploads it takes no procesoId. restauranteId and diaNegocio are passed
        ''' directly, the credentials come first, and it returns a String, not a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaTiempoReal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaTiempoReal(ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String, ByVal restauranteId As Integer, ByVal diaNegocio As Date, ByVal registro() As VentaTiempoReal) As String
        
        ''' <summary>
        ''' Returns a typed Centro array rather than a DataSet; XmlSerializer builds the array from
        ''' the reply elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/ListadoCentros", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ListadoCentros(ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Centro()
        
        ''' <summary>
        ''' Upload of ProductMix records under a procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/ProductMix", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ProductMix(ByVal procesoId As String, ByVal registro() As ProductMix, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Upload of TicketsEspeciales records under a procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/TicketsEspeciales", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TicketsEspeciales(ByVal procesoId As String, ByVal registro() As TicketsEspeciales, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Upload of VentaMediosPago records under a procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaMediosPago", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaMediosPago(ByVal procesoId As String, ByVal registro() As VentaMediosPago, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Upload of DuracionMediaTicket records under a procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/DuracionMediaTicket", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DuracionMediaTicket(ByVal procesoId As String, ByVal registro() As DuracionMediaTicket, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Upload of Inventario records under a procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/Inventario", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inventario(ByVal procesoId As String, ByVal registro() As Inventario, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Upload of VentaIva records under a procesoId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/VentaIva", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VentaIva(ByVal procesoId As String, ByVal registro() As VentaIva, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
        ''' <summary>
        ''' Takes the procesoId without records and returns a Boolean. It is linked to InicioProceso
        ''' only by that parameter's type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://mapal0001.net/FinProceso", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FinProceso(ByVal procesoId As String, ByVal aplicacion As String, ByVal usuario As String, ByVal pass As String) As Boolean
        
    End Interface
    
End Namespace

#End Region
