Imports CapaDatos_Gestion

''' <summary>
''' Codigo and Descripcion bind to Tipos_Articulos through ArticleTypesSource, set in
''' InitializeComponent.
''' </summary>
Public Class ArticleTypesForm

    ''' <summary>
    ''' The screen edits the article types (CapaDatosProcesos's ArticleTypeLookup) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.ArticleTypeLookup
        c.Ref_DataSet = ArticleTypesDataSet
        c.AddBs(ArticleTypesSource)
    End Sub

    ' The key (Codigo) first, then the fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Descripcion}
            x.Add(c)
        Next
    End Sub

    ' The search returns the chosen code into Codigo, the key.
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Tipos_Articulos"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
    End Sub

End Class
