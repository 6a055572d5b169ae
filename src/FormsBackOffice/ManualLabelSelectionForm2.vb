''' <summary>
''' Declares the class with a private CapaUtil.zClsFoco reference and a Boolean flag.
''' </summary>
Public Class ManualLabelSelectionForm2

    Private mcFoco As CapaUtil.zClsFoco
    Private mvarCargado As Boolean

#Region "Constructor y Destructor"

#End Region


End Class
