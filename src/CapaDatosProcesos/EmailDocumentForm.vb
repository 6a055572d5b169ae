' Declares a private string field and a read-only string property for this partial class.
Option Strict On
Option Explicit On

Partial Public Class EmailDocumentForm

    Private _textValue As String

    ''' <summary>
    ''' Auto-implemented read-only property, so only this class's constructors can assign it.
    ''' </summary>
    Public ReadOnly Property DocumentInfo As String

End Class
