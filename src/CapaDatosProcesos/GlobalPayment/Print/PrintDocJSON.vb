' Describes a whole print job sent to the device's printer: page settings plus an ordered list of
' rows, serialized under the property names as written. The tipoFuente setter lets callers pick a
' font from an enum, while the JSON carries only the resulting typeFace text.
Namespace GlobalPayment.Print

    <Serializable>
    Public Class PrintDocJSON

        ''' <summary>
        ''' Only member names reach the JSON, because tipoFuente stores the name rather than the
        ''' number, so renaming a member changes the string sent.
        ''' </summary>
        Public Enum enumTipoFuente
            Monospace = 0
            SansSerif = 1
            DroidSans = 2
            DroidSansMono = 3
        End Enum


        Private _typeFace As String
        Private _advancePaper As Boolean
        Private _letterSpacing As Integer
        Private _grayLevel As Integer
        Private _rows As List(Of PrintDocLineJSON)

        Public Property typeFace As String
            Get
                Return _typeFace
            End Get
            Set(value As String)
                _typeFace = value
            End Set
        End Property
        Public Property advancePaper As Boolean
            Get
                Return _advancePaper
            End Get
            Set(value As Boolean)
                _advancePaper = value
            End Set
        End Property
        Public Property letterSpacing As Integer
            Get
                Return _letterSpacing
            End Get
            Set(value As Integer)
                _letterSpacing = value
            End Set
        End Property
        Public Property grayLevel As Integer
            Get
                Return _grayLevel
            End Get
            Set(value As Integer)
                _grayLevel = value
            End Set
        End Property
        ''' <summary>
        ''' Must be set before calling Print, which loops over it; a Nothing list makes that loop
        ''' throw.
        ''' </summary>
        Public Property rows As List(Of PrintDocLineJSON)
            Get
                Return _rows
            End Get
            Set(value As List(Of PrintDocLineJSON))
                _rows = value
            End Set
        End Property


        ''' <summary>
        ''' Excluded from JSON; setting DroidSans, for example, stores "DroidSans" in typeFace.
        ''' </summary>
        <Newtonsoft.Json.JsonIgnore()>
        Public WriteOnly Property tipoFuente As enumTipoFuente
            Set(value As enumTipoFuente)
                Me.typeFace = value.ToString
            End Set
        End Property

    End Class

End Namespace
