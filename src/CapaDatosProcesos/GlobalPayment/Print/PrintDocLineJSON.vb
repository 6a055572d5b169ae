' Describes one row of a print job: its kind, alignment, text with optional right-hand text, font
' style, and fields for image, barcode or QR content. Three write-only helpers, all excluded from
' JSON, turn enum values into the strings or number the row actually sends. Callers can therefore
' set typed values while the serialized shape stays plain.
Namespace GlobalPayment.Print

    <Serializable>
    Public Class PrintDocLineJSON

        ''' <summary>
        ''' Each value is the number copied into fontSize: Normal stores 12 and Expandida stores 24.
        ''' </summary>
        Public Enum enumTipoFontSize
            Normal = 12
            Expandida = 24
        End Enum

        ''' <summary>
        ''' Only the names reach the JSON through tipoLinea. Print skips trimming only when type
        ''' equals "IMAGE" exactly, so a type set by hand in other casing is trimmed like text.
        ''' </summary>
        Public Enum enumTipolinea
            TEXT = 0
            IMAGE = 1
            BARCODE = 2
            QR = 3
        End Enum

        ''' <summary>
        ''' Public properties serialize under these exact lower-case names; unset strings go out as
        ''' null and unset numbers as 0.
        ''' </summary>
        Private _type As String
        Private _image As String
        Private _align As String
        Private _text As String
        Private _fontSize As Integer
        Private _isBold As Boolean
        Private _isUnderline As Boolean
        Private _rightText As String
        Private _content As String
        Private _height As Integer
        Private _margin As Integer
        Private _scale As Integer
        Private _format As String
        Private _size As Integer


        ''' <summary>
        ''' Holds the row kind that Print tests; when set through tipoLinea it is one of TEXT,
        ''' IMAGE, BARCODE or QR.
        ''' </summary>
        Public Property type As String
            Get
                Return _type
            End Get
            Set(value As String)
                _type = value
            End Set
        End Property

        Public Property image As String
            Get
                Return _image
            End Get
            Set(value As String)
                _image = value
            End Set
        End Property

        Public Property align As String
            Get
                Return _align
            End Get
            Set(value As String)
                _align = value
            End Set
        End Property

        ''' <summary>
        ''' Print cuts this to 140 characters when rightText is empty or Nothing, and to 40 when
        ''' rightText holds something.
        ''' </summary>
        Public Property text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
            End Set
        End Property

        Public Property fontSize As Integer
            Get
                Return _fontSize
            End Get
            Set(value As Integer)
                _fontSize = value
            End Set
        End Property

        Public Property isBold As Boolean
            Get
                Return _isBold
            End Get
            Set(value As Boolean)
                _isBold = value
            End Set
        End Property

        Public Property isUnderline As Boolean
            Get
                Return _isUnderline
            End Get
            Set(value As Boolean)
                _isUnderline = value
            End Set
        End Property

        ''' <summary>
        ''' Print cuts this to 40 characters, and its presence lowers the limit on text from 140 to
        ''' 40.
        ''' </summary>
        Public Property rightText As String
            Get
                Return _rightText
            End Get
            Set(value As String)
                _rightText = value
            End Set
        End Property

        Public Property content As String
            Get
                Return _content
            End Get
            Set(value As String)
                _content = value
            End Set
        End Property

        Public Property height As Integer
            Get
                Return _height
            End Get
            Set(value As Integer)
                _height = value
            End Set
        End Property

        Public Property margin As Integer
            Get
                Return _margin
            End Get
            Set(value As Integer)
                _margin = value
            End Set
        End Property

        Public Property scale As Integer
            Get
                Return _scale
            End Get
            Set(value As Integer)
                _scale = value
            End Set
        End Property

        Public Property format As String
            Get
                Return _format
            End Get
            Set(value As String)
                _format = value
            End Set
        End Property

        Public Property size As Integer
            Get
                Return _size
            End Get
            Set(value As Integer)
                _size = value
            End Set
        End Property

        ''' <summary>
        ''' Stores the enum name, so setting QR sets type to "QR".
        ''' </summary>
        <Newtonsoft.Json.JsonIgnore()>
        Public WriteOnly Property tipoLinea As enumTipolinea
            Set(value As enumTipolinea)
                Me.type = value.ToString
            End Set
        End Property

        ''' <summary>
        ''' StringAlignment has exactly these three members, so every value sets align; Center maps
        ''' to the spelling "CENTRE".
        ''' </summary>
        <Newtonsoft.Json.JsonIgnore()>
        Public WriteOnly Property Alineado As System.Drawing.StringAlignment
            Set(value As System.Drawing.StringAlignment)
                If value = Drawing.StringAlignment.Near Then
                    Me.align = "LEFT"
                ElseIf value = Drawing.StringAlignment.Far Then
                    Me.align = "RIGHT"
                ElseIf value = Drawing.StringAlignment.Center Then
                    Me.align = "CENTRE"
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stores the enum's underlying number, so Normal gives fontSize 12.
        ''' </summary>
        <Newtonsoft.Json.JsonIgnore()>
        Public WriteOnly Property TipoFontSize As enumTipoFontSize
            Set(value As enumTipoFontSize)
                Me.fontSize = value
            End Set
        End Property

    End Class

End Namespace
