''' <summary>
''' An immutable code and name pair: the constructor stores both, and Codigo and Descripcion return
''' them unchanged, so a Nothing name stays Nothing.
''' </summary>
Public Class DecimalCodeName
    Private _code As Decimal
    Private _name As String

    Public Sub New(ByVal code As Decimal, ByVal name As String)
        _code = code
        _name = name
    End Sub

    Public ReadOnly Property Codigo As Decimal
        Get
            Return _code
        End Get
    End Property

    Public ReadOnly Property Descripcion As String
        Get
            Return _name
        End Get
    End Property
End Class
