' Thin wrapper around the shared Paqueteria transport class, with generic methods that pack
' objects to bytes or strings and unpack them back. Each method delegates to a single inner
' instance. Every constructor is private, so callers outside the class must use
' NewPaqueteriaRestApi. That factory builds a Claves object and passes its ComunicacionTPV key and
' IV, which ties all packing done here to that one key pair.
Imports DominioCustomerAndFood_Shared
Public Class PaqueteriaTPV
    Private _paqueteriaCAF As DominioCustomerAndFood.Almacenamiento.Transporte.Paqueteria
    Public Shared Function NewPaqueteriaRestApi() As PaqueteriaTPV
        Dim clavesPaqueteria = New DominioCustomerAndFood_Shared.Almacenamiento.Transporte.Claves
        Return New PaqueteriaTPV(clavesPaqueteria.ComunicacionTPV.key, clavesPaqueteria.ComunicacionTPV.IV)
    End Function
    ''' <summary>
    ''' Private constructor that takes Paqueteria's own defaults; it can be reached only from inside
    ''' this class.
    ''' </summary>
    Private Sub New()
        _paqueteriaCAF = New DominioCustomerAndFood.Almacenamiento.Transporte.Paqueteria()
    End Sub
    Private Sub New(cypherKey() As Byte, cypherIV() As Byte)
        _paqueteriaCAF = New DominioCustomerAndFood.Almacenamiento.Transporte.Paqueteria(cypherKey, cypherIV)
    End Sub

    Private Sub New(usarCompresor As Boolean, encoder As System.Text.Encoding, cypherKey() As Byte, cypherIV() As Byte)
        _paqueteriaCAF = New DominioCustomerAndFood.Almacenamiento.Transporte.Paqueteria(usarCompresor, encoder,
                                                                                         cypherKey, cypherIV)
    End Sub

    ''' <summary>
    ''' The byte and string methods mirror each other, and the type argument given when unpacking
    ''' sets the result type.
    ''' </summary>
    Public Function Empaquetar(Of Tin)(DatosCarta As Tin) As Byte()
        Return _paqueteriaCAF.Empaquetar(Of Tin)(DatosCarta)
    End Function

    Public Function EmpaquetarToString(Of Tin)(DatosCarta As Tin) As String
        Return _paqueteriaCAF.EmpaquetarToString(Of Tin)(DatosCarta)
    End Function

    Public Function Desempaquetar(Of Tout)(datosEmpaquetados As Byte()) As Tout
        Return _paqueteriaCAF.Desempaquetar(Of Tout)(datosEmpaquetados)
    End Function

    Public Function DesempaquetarFromString(Of Tout)(datosEmpaquetadosString As String) As Tout
        Return _paqueteriaCAF.DesempaquetarFromString(Of Tout)(datosEmpaquetadosString)
    End Function
End Class
