Imports Newtonsoft.Json

Public Module ModuleWSShared

    ''' <summary>
    ''' Message exchanged as JSON. Key holds the command number and Parametros(0) the subscription
    ''' identifier.
    ''' </summary>
    <Serializable()>
    Public Class WS_EmitArgs
        Public Property Key As Integer
        Public Property Parametros As String()
        Public Property Valores As String()
        ''' <summary>
        ''' A Key with no matching member keeps its numeric value.
        ''' </summary>
        Public ReadOnly Property Comando As enumComandos
            Get
                Return CType(Key, enumComandos)
            End Get
        End Property

        Public Sub New(pkey As Integer, pParametro1 As String, pValor1 As String)
            Me.New(pkey, New String() {pParametro1}, New String() {pValor1})
        End Sub
        ''' <summary>
        ''' Takes two parameters but only one value.
        ''' </summary>
        Public Sub New(pkey As Integer, pParametro1 As String, pParametro2 As String, pValor1 As String)
            Me.New(pkey, New String() {pParametro1, pParametro2}, New String() {pValor1})
        End Sub
        ''' <summary>
        ''' Marks this constructor as the one Json.NET uses when deserializing.
        ''' </summary>
        <JsonConstructorAttribute>
        Public Sub New(pkey As Integer, pParametros As String(), pValores As String())
            Me.Key = pkey
            Me.Parametros = pParametros
            Me.Valores = pValores
        End Sub
        ''' <summary>
        ''' Builds "command|parameters|values", with each array joined by spaces. For example, Key
        ''' 1, {"PED|42"}, {"x"} gives "Suscribe|PED|42|x", and a null array becomes an empty field.
        ''' </summary>
        Public Overrides Function ToString() As String
            Try
                Dim sParametros As String = If(Parametros IsNot Nothing, String.Join(" ", Me.Parametros), "")
                Dim sValores As String = If(Valores IsNot Nothing, String.Join(" ", Me.Valores), "")
                Return String.Format("{0}|{1}|{2}", Comando, sParametros, sValores)
            Catch ex As Exception
            End Try
            Return ""
        End Function
    End Class
    ''' <summary>
    ''' These numbers are the Key values carried in each message.
    ''' </summary>
    Public Enum enumComandos
        Desconocido = 0
        Suscribe = 1
        DesSuscribe = 2
        Notificar = 3
    End Enum

End Module
