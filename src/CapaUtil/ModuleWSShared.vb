Imports Newtonsoft.Json

Public Module ModuleWSShared

    ''' <summary>
    ''' Formato unificado de comandos y sus respectivos argumentos
    ''' </summary>
    Public Enum enumComandos
        ''' <summary>
        ''' Default value, so a Key of 0 or a missing Key reads as Desconocido.
        ''' </summary>
        Desconocido = 0
        ''' <summary>
        ''' [Parametros]= Canal
        ''' </summary>
        Suscribe = 1
        ''' <summary>
        ''' [Parametros]= Canal
        ''' </summary>
        DesSuscribe = 2

        ''' <summary>
        ''' [Parametros]= Cola/Canal ,[valores]= NumeroPuesto ?, numeroletra?, 
        ''' </summary>
        Notificar = 3
    End Enum

    ''' <summary>
    ''' El argumento sobre el que se dispara el evento cuando se recibe un dato del servidor
    ''' </summary>
    <Serializable()>
    Public Class WS_EmitArgs
        ''' <summary>
        ''' Key holds the numeric command. Values outside enumComandos are kept as they are, and
        ''' Comando then shows the bare number.
        ''' </summary>
        Public Property Key As Integer
        Public Property Parametros As String()
        Public Property Valores As String()

        ''' <summary>
        ''' Comando enum (es el Key)
        ''' </summary>
        ''' <returns></returns>
        Public ReadOnly Property Comando As enumComandos
            Get
                Return CType(Key, enumComandos)
            End Get
        End Property

        Public Sub New(pkey As Integer, pParametro1 As String, pValor1 As String)
            Me.New(pkey, New String() {pParametro1}, New String() {pValor1})
        End Sub

        ''' <summary>
        ''' Two parameters but a single value.
        ''' </summary>
        Public Sub New(pkey As Integer, pParametro1 As String, pParametro2 As String, pValor1 As String)
            Me.New(pkey, New String() {pParametro1, pParametro2}, New String() {pValor1})
        End Sub

        ''' <summary>
        ''' Json.NET uses this constructor when deserializing.
        ''' </summary>
        <JsonConstructor()>
        Public Sub New(pkey As Integer, pParametros As String(), pValores As String())
            Key = pkey
            Parametros = pParametros
            Valores = pValores
        End Sub

        ''' <summary>
        ''' Key 3 with Parametros {"cola"} and Valores {"12", "B"} gives "Notificar|cola|12 B". A
        ''' Nothing array gives an empty field. Elements are joined by spaces, so a space inside an
        ''' element can't be told apart from a separator.
        ''' </summary>
        Public Overrides Function ToString() As String
            Try
                Dim Pars As String
                If Me.Parametros IsNot Nothing Then
                    Pars = String.Join(" ", Me.Parametros)
                Else
                    Pars = ""
                End If
                Dim Vals As String
                If Me.Valores IsNot Nothing Then
                    Vals = String.Join(" ", Me.Valores)
                Else
                    Vals = ""
                End If
                Return String.Format("{0}|{1}|{2}", Comando, Pars, Vals)

            Catch ex As Exception

                Return ""
            End Try
        End Function


    End Class
End Module
