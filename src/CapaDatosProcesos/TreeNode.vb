''' <summary>
''' Node keyed by a string that holds a T value, its children and a link back to its parent.
''' </summary>
Public Class TreeNode(Of T)
    Private _key As String
    Private _children As List(Of TreeNode(Of T))
    Private _parent As TreeNode(Of T)
    Private _value As T
End Class
