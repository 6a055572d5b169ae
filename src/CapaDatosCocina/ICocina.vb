' Defines the WCF service contract through which terminals send order updates, deletions, notices
' and line transfers to the kitchen, and read order and line states back as DsEmisionCocina
' datasets. Orders are identified throughout by the pair of order number and terminal number, and
' single lines also by a line number and a menu line number. A transfer travels as one InfoTrapaso
' message: an origin header, a destination header and the list of line-number pairs to move.
Imports CapaUtil.CompartidoTPV_Y_MonitorCocina
Imports System.Runtime.Serialization
Imports System.ServiceModel

<ServiceContract()>
Public Interface ICocina
    'se pasa el número de impresora para que se imprima un contador de nivel
    <OperationContract()>
    Function ActualizarComanda(ByVal datos As DsCocina, ByVal NumImpresora As Integer) As Integer

    <OperationContract()>
    Function BorrarComanda(ByVal numComanda As Integer, ByVal numTerminal As Integer) As Integer

    <OperationContract()>
    Function Aviso(ByVal Mensaje As String, ByVal numTerminal As Integer, ByVal codEmpleado As Integer, ByVal NombreEmpleado As String) As Integer

    <OperationContract()>
    Function AvisoConComandaActiva(ByVal Tipo As Integer, ByVal Mensaje As String, ByVal numTerminal As Integer, ByVal numComanda As Integer, ByVal codEmpleado As Integer, ByVal NombreEmpleado As String, ByVal numMesaTaburete As Integer, ByVal codSalon As Decimal, ByVal nombreSalon As String) As Integer

    <OperationContract()>
    Sub TraspasarLineas(ByVal Info As InfoTrapaso)

    <OperationContract()>
    Function DameEstadoComanda(ByVal numComanda As Integer, ByVal numTerminal As Integer) As DsEmisionCocina

    <OperationContract()>
    Function DameLineasDelEstado(ByVal numComanda As Integer, ByVal numTerminal As Integer, ByVal estado As EstadosLineaComandaMonitorCocina) As DsEmisionCocina

    <OperationContract()>
    Function DameComandas() As DsEmisionCocina

    ''' <summary>
    ''' MinutosDesdeNuevaAPasada travels with the new state, so the caller supplies the elapsed
    ''' minutes rather than the service working them out.
    ''' </summary>
    <OperationContract()>
    Sub SetEstadoLinea(ByVal numComanda As Integer, ByVal numTerminal As Integer, ByVal numlinea As Integer, ByVal numLineaMenu As Integer, ByVal NuevoEstado As EstadosLineaComandaMonitorCocina, ByVal MinutosDesdeNuevaAPasada As Short)

    ''' <summary>
    ''' The type is sent through the data contract serializer, and every member marked
    ''' IsRequired:=True must be present in an incoming message or deserialization fails. Only
    ''' DataAux may be left out.
    ''' </summary>
    <DataContract()>
    <Serializable>
    Class InfoTrapaso
        <DataMember(IsRequired:=True)>
        Public InfoComandaOrigen As InfoTraspasoComanda
        <DataMember(IsRequired:=True)>
        Public InfoComandaDestino As InfoTraspasoComanda
        <DataMember(IsRequired:=True)>
        Public Property Lineas As List(Of LinTraspaso)

        <DataMember(IsRequired:=False)>
        Public Property DataAux As String = ""

        Public Sub New()
        End Sub

        Public ReadOnly Property EsTodaLaComada As Boolean
            Get
                Try
                    ' And, not AndAlso, so both comparisons always run. If either header is
                    ' Nothing, the exception is swallowed and the property falls through to False.
                    ' Example: origin 15 on terminal 2 and destination 15 on terminal 2 gives
                    ' True, while destination 15 on terminal 3 gives False.
                    Return InfoComandaDestino.Numero = InfoComandaOrigen.Numero And InfoComandaDestino.Terminal = InfoComandaOrigen.Terminal
                Catch ex As Exception
                End Try
                Return False
            End Get
        End Property

        <DataContract()>
        Public Class LinTraspaso
            ''' <summary>
            ''' Each entry maps one origin line and its menu line number to the destination line and
            ''' menu line number it becomes.
            ''' </summary>
            <DataMember(IsRequired:=True)>
            Public Property LinOrigen As Integer = 0
            <DataMember(IsRequired:=True)>
            Public Property LinMenuOrgen As Integer = 0
            <DataMember(IsRequired:=True)>
            Public Property LinDestino As Integer = 0
            <DataMember(IsRequired:=True)>
            Public Property LinMenuDestino As Integer = 0

            Public Sub New()
            End Sub
        End Class

        <DataContract()>
        <Serializable>
        Public Class InfoTraspasoComanda
            <DataMember(IsRequired:=True)>
            Public Property Terminal As Integer = 0
            <DataMember(IsRequired:=True)>
            Public Property Numero As Integer = 0
            <DataMember(IsRequired:=True)>
            Public Property SuTurno As Integer = 0
            <DataMember(IsRequired:=True)>
            Public Property NumeroReferencia As Integer = 0
            ''' <summary>
            ''' Kept as a plain Byte because GenerarDescripcionSalonComanda compares it with the
            ''' literal values 0, 1 and 2.
            ''' </summary>
            <DataMember(IsRequired:=True)>
            Public Property TipoComanda As Byte = 0 ''No uso CapaDatosTPV.EnumTipoComanda pq me coscorro más arriba en Datos_de_la_ComandaAccTPV
            <DataMember(IsRequired:=True)>
            Public Property EmpleadoCodigo As Integer = 0
            <DataMember(IsRequired:=True)>
            Public Property EmpleadoNombre As String = ""

            <DataMember(IsRequired:=True)>
            Public Property SalonCodigo As Integer = 0
            <DataMember(IsRequired:=True)>
            Public Property SalonDescripcion As String = ""
            <DataMember(IsRequired:=True)>
            Public Property Comensales As Integer = 0

            Public Function GenerarDescripcionSalonComanda() As String


                ' Only type 1 uses the stored salon text. For example, TipoComanda 1 with
                ' SalonDescripcion "TERRAZA" returns "TERRAZA", and type 0 returns "BARRA"
                ' whatever the salon is.
                Select Case TipoComanda
                    Case 0
                        Return "BARRA"
                    Case 1
                        Return SalonDescripcion
                    Case 2
                        Return "COMANDA SDO"
                End Select

                ' Any TipoComanda value other than 0, 1 or 2 yields an empty string.
                Return ""
            End Function
        End Class

    End Class
End Interface
