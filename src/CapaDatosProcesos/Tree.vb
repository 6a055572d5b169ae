''' <summary>
''' Generic tree reached only through a single TreeNode(Of T) root.
''' </summary>
Public Class Tree(Of T)
    Private _root As TreeNode(Of T)
End Class
