' Part of a form class: a nested type bundling three labels, plus a list field holding those
' bundles.
Imports CapaDatos
Imports CapaRecursos.Estilos
Imports Infragistics.Win
Imports System.Drawing.Drawing2D
Imports Infragistics.Win.Misc
Imports CapaVisualizacion.Mensajes
Imports CapaUtil

Partial Public Class FormInfoModulosRenovables
    Inherits FormBaseVisualConPie

    Private Class LabelSet
        Public FirstLabel As Label
        Public SecondLabel As Label
        Public ThirdLabel As Label
    End Class

    ''' <summary>
    ''' Declared without New, so it stays Nothing until a list is assigned.
    ''' </summary>
    Dim labelSets As List(Of LabelSet)
End Class
