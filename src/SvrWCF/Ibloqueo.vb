' WCF service contract with nine operations: locking and unlocking, login and logout, a version
' check, two DataSet queries and file transfer in both directions. Every operation except
' Recibir_archivo returns an Integer.
Imports System.ServiceModel


<ServiceContract()> _
    Public Interface Ibloqueo

        <OperationContract()> _
        Function Bloquear(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal cad_blo As String) As Integer

        <OperationContract()> _
        Function Login(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal Id_licencia As String, ByVal Desc_lic As String) As Integer

        <OperationContract()> _
        Function Logout(ByVal Id_maquina As String, ByVal Id_aplicacion As String) As Integer

        <OperationContract()> _
        Function Comprobar_ver(ByVal ver As String, ByVal subver As String) As Integer

        <OperationContract()> _
        Function Desbloquear(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String) As Integer

        <OperationContract()> _
        Function Obtener_bloqueos() As DataSet

        <OperationContract()> _
        Function Obtener_registros() As DataSet

        ''' <summary>
        ''' Because chekcsum is ByRef, the operation can hand a value back to the caller besides the
        ''' returned byte array.
        ''' </summary>
        <OperationContract()>
        Function Recibir_archivo(ruta As String, nombre_fit As String, ByRef chekcsum As String) As Byte()

        ''' <summary>
        ''' The file arrives as a byte array along with a checksum string.
        ''' </summary>
        <OperationContract()>
        Function Enviar_archivo(ruta As String, nombre_fit As String, fit_bin() As Byte, checksum As String) As Integer

    End Interface
