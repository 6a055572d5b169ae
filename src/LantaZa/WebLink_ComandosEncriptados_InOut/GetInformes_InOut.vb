' Holds plain serializable request and response shapes for report commands. wsInputGetReportsInfo
' carries grouping, list, profile, search text and employee. wsOutputGetReportsInfo answers with
' profiles and a tree of InfoListado entries, each with optional filter parameters.
' wsInputGetReport names one report and subreport with user parameter strings and a download type.
' wsOutputGetReport answers with a name, the file as Base64 text, or an error message.
Imports LantaZa.WebLink_Enums

Namespace WebLink_ComandosEncriptados_InOut

    <Serializable>
    Public Class wsInputGetReportsInfo

        Public AgrupacionInforme As EnumAgrupacionInforme

        Public ReportList As EnumListaListados

        ''' <summary>
        ''' Profile 0 and an empty search string are the defaults, so an unset request sends no null
        ''' text.
        ''' </summary>
        Public ReportProfileCode As Integer = 0

        Public SearchText As String = String.Empty

        Public EmployeeCode As Integer

    End Class

    <Serializable>
    Public Class wsOutputGetReportsInfo

        Public Property PerfilesDeInformes As New List(Of PerfilInformes)

        ''' <summary>
        ''' Unlike PerfilesDeInformes, this has no initializer and stays Nothing until it is
        ''' assigned.
        ''' </summary>
        Public Listados As List(Of InfoListado)

        Public ErrorMessage As String

    End Class

    <Serializable>
    Public Class PerfilInformes
        Public Property Codigo As Integer
        Public Property Descripcion As String
    End Class

    <Serializable>
    Public Class InfoListado

        Public Property Codigo As Integer

        Public Property Titulo As String

        Public Property CodigoSubInforme As Integer

        ''' <summary>
        ''' Entries nest through this list to form a menu tree. It starts empty, while Filtros
        ''' starts as Nothing.
        ''' </summary>
        Public Property OpcionesMenu As New List(Of InfoListado)

        Public Property Filtros As List(Of ParametroListado)

    End Class

    <Serializable>
    Public Class ParametroListado

        Public Property CodigoParametro As EnumFiltrosListados

        Public Property NombreParametro As String

        Public Property ValorPorDefecto1 As String

        Public Property ValorPorDefecto2 As String

        Public Property TipoValor As Type

    End Class

    <Serializable>
    Public Class wsInputGetReport

        Public Property ReportCode As Integer

        Public Property SubreportCode As Integer

        Public Property ReportList As EnumListaListados

        Public Property AgrupacionInforme As EnumAgrupacionInforme

        Public Property ParamUsuarioWeb As New List(Of String)

        ''' <summary>
        ''' Requests default to PDF when no download type is set.
        ''' </summary>
        Public Property TipoDescarga As EnumTipoFicheroDescarga = EnumTipoFicheroDescarga.PDF

        Public Property EmployeeCode As Integer = 0

    End Class

    <Serializable>
    Public Class wsOutputGetReport

        Public Property ErrorMessage As String

        Public Property ReportName As String

        ''' <summary>
        ''' The file bytes travel as Base64 text so they fit in a string field.
        ''' </summary>
        Public Property ReportPdfBase64 As String

    End Class


End Namespace
