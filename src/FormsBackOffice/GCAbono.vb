Imports System.Data.SqlClient

''' <summary>
''' The filtered reading of a document table into its DataSet, as the purchase notes query screen
''' builds it: conditions added one by one (their values as parameters), then the read.
''' </summary>
Public Module GCAbono

    ''' <summary>
    ''' How a date is written in a condition (year, month, day).
    ''' </summary>
    Public Const formatoFecha As String = "yyyyMMdd"

    Private Parametros As New List(Of SqlParameter)

    ''' <summary>
    ''' Adds "Columna Operador value" to the filter; an empty value adds nothing.
    ''' </summary>
    Public Sub AniadirWhere(ByRef Where As String, ByVal Columna As String, ByVal Valor As String, ByVal Operador As String)
        If Valor Is Nothing OrElse Valor.Trim = "" Then Exit Sub
        Dim Nombre As String = "@Filtro" & Parametros.Count
        Where &= If(Where = "", "", " AND ") & Columna.Trim & " " & Operador & " " & Nombre
        Parametros.Add(New SqlParameter(Nombre, Valor.Trim))
    End Sub

    ''' <summary>
    ''' Reads into the DataSet's table its rows that meet the filter built by AniadirWhere.
    ''' </summary>
    Public Sub Fill(ByVal Ds As DataSet, ByVal Tabla As String, ByVal Where As String)
        Using Ta As New CapaUtil.zTableAdapter
            Ta.FillConParametros(Ds.Tables(Tabla), "*", Tabla, Where, New List(Of SqlParameter)(Parametros))
        End Using
        Parametros.Clear()
    End Sub

    ''' <summary>
    ''' Gives the grid its plain layout for the table: every column of the table shown, rows read
    ''' only unless Editable.
    ''' </summary>
    Public Sub CargaLayoutGridNormal(ByVal Grid As CapaUtil.TellaNoGrid, ByVal Tabla As String, ByVal ConCabeceras As Boolean, ByVal AjustarColumnas As Boolean,
                                     Optional ByVal p5 As Object = Nothing, Optional ByVal p6 As Object = Nothing, Optional ByVal p7 As Object = Nothing,
                                     Optional ByVal p8 As Object = Nothing, Optional ByVal p9 As Object = Nothing, Optional ByVal p10 As Object = Nothing,
                                     Optional ByVal p11 As Object = Nothing, Optional ByVal p12 As Object = Nothing, Optional ByVal p13 As Object = Nothing,
                                     Optional ByVal p14 As Object = Nothing, Optional ByVal p15 As Object = Nothing, Optional ByVal p16 As Object = Nothing,
                                     Optional ByVal SoloLectura As Boolean = False)
        If Grid.DisplayLayout.Bands.Count = 0 Then Exit Sub
        With Grid.DisplayLayout.Bands(0)
            .ColHeadersVisible = ConCabeceras
            For Each Columna As Infragistics.Win.UltraWinGrid.UltraGridColumn In .Columns
                Columna.Hidden = False
            Next
            .Override.AllowUpdate = If(SoloLectura, Infragistics.Win.DefaultableBoolean.False, Infragistics.Win.DefaultableBoolean.True)
        End With
    End Sub

End Module
