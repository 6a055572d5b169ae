''' <summary>
''' Keeps two private fields, the String proceso and the Boolean arrancado.
''' </summary>
Public Class ActionDialog

    Dim proceso As String
    Dim arrancado As Boolean

End Class
