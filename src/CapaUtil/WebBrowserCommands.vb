' Safegaurd Class 
Friend NotInheritable Class WebBrowserCommands
    ' Initialize the command text.  
    Public Const AlignLeft As String = "JustifyLeft"
    ''' <summary>
    ''' Each constant is a command identifier for HTML editing execCommand, so the text must match
    ''' exactly. The class only holds these values.
    ''' </summary>
    Public Const AlignCenter As String = "JustifyCenter"
    Public Const AlignRight As String = "JustifyRight"
    Public Const AlignJustify As String = "JustifyFull"
    Public Const Bold As String = "Bold"
    Public Const Italic As String = "Italic"
    Public Const Underline As String = "Underline"
    Public Const Subscript As String = "Subscript"
    Public Const Superscript As String = "Superscript"
    ''' <summary>
    ''' FontName, FontSize, ForeColor and BackColor need a value argument passed with the command.
    ''' </summary>
    Public Const FontName As String = "FontName"
    Public Const FontSize As String = "FontSize"
    Public Const UL As String = "InsertUnorderedList"
    Public Const OL As String = "InsertOrderedList"
    Public Const FontColor As String = "ForeColor"
    Public Const BackgroundColor As String = "BackColor"
    ''' <summary>
    ''' Tab and Untab map to Indent and Outdent rather than to inserting a tab character.
    ''' </summary>
    Public Const Tab As String = "Indent"
    Public Const Untab As String = "Outdent"
    ''' <summary>
    ''' CreateLink takes the link target as its argument.
    ''' </summary>
    Public Const Link As String = "CreateLink"
    Public Const RemoveFormat As String = "RemoveFormat"
    Public Const Undo As String = "Undo"
    Public Const Redo As String = "Redo"
    Public Const SelectAll As String = "SelectAll"
    Public Const Unselect As String = "Unselect" ' Not as such but end of selection  
    Public Const Copy As String = "Copy"
    Public Const Paste As String = "Paste"
    Public Const Cut As String = "Cut"
    Public Const Delete As String = "Delete"

    ' Private Constructor 
    Private Sub New()
    End Sub
End Class
