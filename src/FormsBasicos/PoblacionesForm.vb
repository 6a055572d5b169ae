' Partial form deriving from zFormBase whose constructor runs base construction before its own
' component initialization.
Imports CapaUtil


Partial Public Class PoblacionesForm
    Inherits zFormBase


#Region " Constructor "
    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()
    End Sub

#End Region

End Class
