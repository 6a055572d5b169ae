''' <summary>
''' Holds a list of types, a shared instance and skin flags.
''' </summary>
Public Class TypeRegistry

    Private mlstTypesForms As Generic.List(Of System.Type)
    Private Shared mfrmGuiche As TypeRegistry

    Private mblnDefineSkin As Boolean

    Private ReadOnly Property mProSkin As Boolean

End Class
