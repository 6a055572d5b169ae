' Partial form class that keeps a save-or-load mode and an integer selection, and exposes the
' selection to callers as a read-only property.
Imports CapaUtil

Partial Public Class SalonDesignForm
    Inherits FormBaseVisualConPie

#Region "Declaraciones Privadas"
    Private mSelection As Integer
    ''' <summary>
    ''' An unassigned enum field holds 0, so until it is set this starts as SaveLoadMode.Save.
    ''' </summary>
    Private mMode As SaveLoadMode
#End Region

#Region "Declaraciones Publicas"
    Enum SaveLoadMode As Short
        Save = 0
        Load = 1
    End Enum

#End Region

#Region "Propiedades Publicas"
    Public ReadOnly Property Selection() As Integer
        Get
            Return Me.mSelection
        End Get
    End Property
#End Region

End Class
