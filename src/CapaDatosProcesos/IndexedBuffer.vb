Imports System.Web


''' <summary>
''' Derived types supply both lookups, from a T0 value to an integer and back.
''' </summary>
Public MustInherit Class IndexedBuffer(Of T0)
    Protected Buffer() As Char

    Protected MustOverride Function IndexOf(ByVal bit As T0) As Integer
    Protected MustOverride Function ItemAt(ByVal bit As Integer) As T0

    ''' <summary>
    ''' The options as the text the database keeps, one character a slot: "1" on, "0" off.
    ''' Setting it reads such a text back.
    ''' </summary>
    Public Property Label As String
        Get
            Return New String(Buffer)
        End Get
        Set(value As String)
            Dim Texto As String = If(value, "")
            If Texto.Length < Buffer.Length Then Texto = Texto.PadRight(Buffer.Length, "0"c)
            Buffer = Texto.ToCharArray
        End Set
    End Property

    Public Sub SetOption(ByVal bit As T0, ByVal valor As Boolean)
        Dim i As Integer = IndexOf(bit)
        If i < 0 OrElse i >= Buffer.Length Then Return
        Buffer(i) = If(valor, "1"c, "0"c)
    End Sub

    Public Function IsOptionEnabled(ByVal bit As T0) As Boolean
        Dim i As Integer = IndexOf(bit)
        Return i >= 0 AndAlso i < Buffer.Length AndAlso Buffer(i) = "1"c
    End Function


End Class
