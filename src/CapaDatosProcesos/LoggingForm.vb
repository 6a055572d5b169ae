' Declares a class that holds a logger, exposed read-only, and a package importer whose events it
' can handle.
Imports CapaDatos_Gestion
Imports CapaUtil
Imports Dictionary = System.Collections.Generic.Dictionary(Of String, System.Collections.Generic.Dictionary(Of String, Object()))
Imports Nancy
Imports CapaDatos

Public Class LoggingForm

    ''' <summary>
    ''' WithEvents lets methods in this class handle the importer's events through Handles clauses.
    ''' </summary>
    Private WithEvents _packageImporter As PackageImporter
#Region "Campos"

    Private _logger As ILog

#End Region
    Public ReadOnly Property Logger As ILog
        Get
            Return _logger
        End Get
    End Property

End Class
