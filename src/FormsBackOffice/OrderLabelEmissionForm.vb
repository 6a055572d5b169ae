' Gives each object of this class its own private zClsFoco instance.
Imports CapaUtil

Public Class OrderLabelEmissionForm

#Region "Variables miembro"
    ''' <summary>
    ''' Created as each instance is constructed, and not shared between instances.
    ''' </summary>
    Private zFoco As New zClsFoco
#End Region

End Class
