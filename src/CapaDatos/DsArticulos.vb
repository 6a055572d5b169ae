Option Strict Off
Option Explicit On

Partial Public Class DsArticulos
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Refreshes the cached table fields by name from the Tables collection, then the cached
    ''' relation fields by name from Relations. Every table is read before any relation. When
    ''' initTable is True, each table that is found also rebinds its own column fields, so its
    ''' column properties match the columns it holds now. SchemaChanged calls InitVars after a
    ''' removal so that these fields follow the collections.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) returns Nothing when no table has that name, and CType of Nothing gives
        ' Nothing, so a missing table leaves this field Nothing without an error. A table with
        ' this name that is not an Articulos_EscandallosDataTable makes CType throw
        ' InvalidCastException.
        Me.tableArticulos_Escandallos = CType(MyBase.Tables("Articulos_Escandallos"),Articulos_EscandallosDataTable)
        ' With initTable False, only the table reference is replaced, and the table's own column
        ' fields keep whatever they held before this call.
        If (initTable = true) Then
            ' The lookup above yields Nothing for a missing table, and calling InitVars on it
            ' would throw NullReferenceException. This check prevents that.
            If (Not (Me.tableArticulos_Escandallos) Is Nothing) Then
                Me.tableArticulos_Escandallos.InitVars
            End If
        End If
        ' Each block that follows repeats the same steps for one table: look it up by exact name,
        ' cast it to its typed class and, when asked, rebind its columns. Each name string must
        ' match the name the table carries in the collection.
        Me.tableArticulos_Stock = CType(MyBase.Tables("Articulos_Stock"),Articulos_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Stock) Is Nothing) Then
                Me.tableArticulos_Stock.InitVars
            End If
        End If
        Me.tableArticulos_PreciosPactados = CType(MyBase.Tables("Articulos_PreciosPactados"),Articulos_PreciosPactadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_PreciosPactados) Is Nothing) Then
                Me.tableArticulos_PreciosPactados.InitVars
            End If
        End If
        Me.tableArticulos_Alternativos = CType(MyBase.Tables("Articulos_Alternativos"),Articulos_AlternativosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Alternativos) Is Nothing) Then
                Me.tableArticulos_Alternativos.InitVars
            End If
        End If
        Me.tableArticulos_Coeficientes = CType(MyBase.Tables("Articulos_Coeficientes"),Articulos_CoeficientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Coeficientes) Is Nothing) Then
                Me.tableArticulos_Coeficientes.InitVars
            End If
        End If
        ' Articulos holds Codigo, the parent key column of every relation built in InitClass.
        ' Removing Articulos from Tables fails while any relation still refers to it, so those
        ' relations have to be removed first. Only then can SchemaChanged leave this field
        ' Nothing.
        Me.tableArticulos = CType(MyBase.Tables("Articulos"),ArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos) Is Nothing) Then
                Me.tableArticulos.InitVars
            End If
        End If
        Me.tableArticulos_TarifasFactur = CType(MyBase.Tables("Articulos_TarifasFactur"),Articulos_TarifasFacturDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_TarifasFactur) Is Nothing) Then
                Me.tableArticulos_TarifasFactur.InitVars
            End If
        End If
        Me.tableArticulos_TyC = CType(MyBase.Tables("Articulos_TyC"),Articulos_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_TyC) Is Nothing) Then
                Me.tableArticulos_TyC.InitVars
            End If
        End If
        Me.tableArticulos_TyC_Definicion = CType(MyBase.Tables("Articulos_TyC_Definicion"),Articulos_TyC_DefinicionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_TyC_Definicion) Is Nothing) Then
                Me.tableArticulos_TyC_Definicion.InitVars
            End If
        End If
        ' VistaStockActualTyC and VistaStockActualTyC1, looked up further down, are two separate
        ' tables. Their names differ only by the trailing 1, so both strings must be kept exact or
        ' one field will silently stay Nothing.
        Me.tableVistaStockActualTyC = CType(MyBase.Tables("VistaStockActualTyC"),VistaStockActualTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaStockActualTyC) Is Nothing) Then
                Me.tableVistaStockActualTyC.InitVars
            End If
        End If
        Me.tableVistaListEspecial10 = CType(MyBase.Tables("VistaListEspecial10"),VistaListEspecial10DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaListEspecial10) Is Nothing) Then
                Me.tableVistaListEspecial10.InitVars
            End If
        End If
        Me.tableVistaArticulosTarifas = CType(MyBase.Tables("VistaArticulosTarifas"),VistaArticulosTarifasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaArticulosTarifas) Is Nothing) Then
                Me.tableVistaArticulosTarifas.InitVars
            End If
        End If
        Me.tableTYC_StockTYCSinArtTYC = CType(MyBase.Tables("TYC_StockTYCSinArtTYC"),TYC_StockTYCSinArtTYCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTYC_StockTYCSinArtTYC) Is Nothing) Then
                Me.tableTYC_StockTYCSinArtTYC.InitVars
            End If
        End If
        Me.tableArticulos_Alergias = CType(MyBase.Tables("Articulos_Alergias"),Articulos_AlergiasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Alergias) Is Nothing) Then
                Me.tableArticulos_Alergias.InitVars
            End If
        End If
        Me.tableArticulos_TyC_Stock = CType(MyBase.Tables("Articulos_TyC_Stock"),Articulos_TyC_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_TyC_Stock) Is Nothing) Then
                Me.tableArticulos_TyC_Stock.InitVars
            End If
        End If
        Me.tableVistaStockActualTyC1 = CType(MyBase.Tables("VistaStockActualTyC1"),VistaStockActualTyC1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaStockActualTyC1) Is Nothing) Then
                Me.tableVistaStockActualTyC1.InitVars
            End If
        End If
        Me.tableArticulos_PerfilSuplementos = CType(MyBase.Tables("Articulos_PerfilSuplementos"),Articulos_PerfilSuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_PerfilSuplementos) Is Nothing) Then
                Me.tableArticulos_PerfilSuplementos.InitVars
            End If
        End If
        Me.tableArticulos_UltimosPrecios = CType(MyBase.Tables("Articulos_UltimosPrecios"),Articulos_UltimosPreciosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_UltimosPrecios) Is Nothing) Then
                Me.tableArticulos_UltimosPrecios.InitVars
            End If
        End If
        ' DtTarifasWeb and ModifPrecioUnArticulo are read like the other tables although no
        ' relation uses them. A missing one leaves only its own field Nothing.
        Me.tableDtTarifasWeb = CType(MyBase.Tables("DtTarifasWeb"),DtTarifasWebDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtTarifasWeb) Is Nothing) Then
                Me.tableDtTarifasWeb.InitVars
            End If
        End If
        Me.tableModifPrecioUnArticulo = CType(MyBase.Tables("ModifPrecioUnArticulo"),ModifPrecioUnArticuloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModifPrecioUnArticulo) Is Nothing) Then
                Me.tableModifPrecioUnArticulo.InitVars
            End If
        End If
        ' Relations are looked up after all tables, using the same names given in InitClass. A
        ' relation missing from the collection leaves its field Nothing rather than throwing.
        Me.relationFK_Articulos_Escandallos_Articulos = Me.Relations("FK_Articulos_Escandallos_Articulos")
        Me.relationFK_Articulos_Stock_Articulos = Me.Relations("FK_Articulos_Stock_Articulos")
        Me.relationFK_Articulos_PreciosPactados_Articulos = Me.Relations("FK_Articulos_PreciosPactados_Articulos")
        Me.relationFK_Articulos_Alternativos_Articulos = Me.Relations("FK_Articulos_Alternativos_Articulos")
        Me.relationFK_Articulos_Coeficientes_Articulos = Me.Relations("FK_Articulos_Coeficientes_Articulos")
        ' This relation name has no FK_ prefix, unlike the others. The lookup string must stay
        ' identical to the name used when the relation is created.
        Me.relationArticulos_Articulos_UltimosPrecios = Me.Relations("Articulos_Articulos_UltimosPrecios")
        Me.relationFK_Articulos_TarifasFactur_Articulos = Me.Relations("FK_Articulos_TarifasFactur_Articulos")
        Me.relationFK_Articulos_TyC_Articulos = Me.Relations("FK_Articulos_TyC_Articulos")
        Me.relationFK_Articulos_TyC_Definicion_Articulos = Me.Relations("FK_Articulos_TyC_Definicion_Articulos")
        Me.relationFK_Articulos_Alergias_Articulos = Me.Relations("FK_Articulos_Alergias_Articulos")
        Me.relationFK_Articulos_TyC_Stock_Articulos = Me.Relations("FK_Articulos_TyC_Stock_Articulos")
        Me.relationFK_Articulos_PerfilSuplementos_Articulos = Me.Relations("FK_Articulos_PerfilSuplementos_Articulos")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName supplies the root element name when the dataset is written as XML, and the
        ' dataset name used in its schema.
        Me.DataSetName = "DsArticulos"
        ' An empty Prefix means element names are written without a namespace prefix.
        Me.Prefix = ""
        ' Used as the namespace of the xs:any particle in GetTypedDataSetSchema and as the XML
        ' namespace of the dataset.
        Me.Namespace = "http://tempuri.org/DsArticulos.xsd"
        ' Constraint checking is on for the dataset. However, every relation below is created with
        ' createConstraints False, so no unique or foreign key constraints come from them. Child
        ' rows may therefore hold codes with no matching Articulos row, and Articulos.Codigo is
        ' not forced unique by these relations.
        Me.EnforceConstraints = true
        ' Binary and XML serialization of the dataset carry the schema along with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Every table must be in Tables before any relation is added, because Relations.Add
        ' rejects key columns whose tables do not belong to this dataset. All twenty tables are
        ' therefore created and added first. Tables.Add throws if a table with the same name and
        ' namespace is already present.
        Me.tableArticulos_Escandallos = New Articulos_EscandallosDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Escandallos)
        Me.tableArticulos_Stock = New Articulos_StockDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Stock)
        Me.tableArticulos_PreciosPactados = New Articulos_PreciosPactadosDataTable()
        MyBase.Tables.Add(Me.tableArticulos_PreciosPactados)
        Me.tableArticulos_Alternativos = New Articulos_AlternativosDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Alternativos)
        Me.tableArticulos_Coeficientes = New Articulos_CoeficientesDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Coeficientes)
        ' Articulos is the sixth table added. Its position does not matter to the relations; it
        ' only has to be in the collection before the first relation refers to its Codigo column.
        Me.tableArticulos = New ArticulosDataTable()
        MyBase.Tables.Add(Me.tableArticulos)
        Me.tableArticulos_TarifasFactur = New Articulos_TarifasFacturDataTable()
        MyBase.Tables.Add(Me.tableArticulos_TarifasFactur)
        Me.tableArticulos_TyC = New Articulos_TyCDataTable()
        MyBase.Tables.Add(Me.tableArticulos_TyC)
        Me.tableArticulos_TyC_Definicion = New Articulos_TyC_DefinicionDataTable()
        MyBase.Tables.Add(Me.tableArticulos_TyC_Definicion)
        Me.tableVistaStockActualTyC = New VistaStockActualTyCDataTable()
        MyBase.Tables.Add(Me.tableVistaStockActualTyC)
        Me.tableVistaListEspecial10 = New VistaListEspecial10DataTable()
        MyBase.Tables.Add(Me.tableVistaListEspecial10)
        Me.tableVistaArticulosTarifas = New VistaArticulosTarifasDataTable()
        MyBase.Tables.Add(Me.tableVistaArticulosTarifas)
        Me.tableTYC_StockTYCSinArtTYC = New TYC_StockTYCSinArtTYCDataTable()
        MyBase.Tables.Add(Me.tableTYC_StockTYCSinArtTYC)
        Me.tableArticulos_Alergias = New Articulos_AlergiasDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Alergias)
        Me.tableArticulos_TyC_Stock = New Articulos_TyC_StockDataTable()
        MyBase.Tables.Add(Me.tableArticulos_TyC_Stock)
        Me.tableVistaStockActualTyC1 = New VistaStockActualTyC1DataTable()
        MyBase.Tables.Add(Me.tableVistaStockActualTyC1)
        Me.tableArticulos_PerfilSuplementos = New Articulos_PerfilSuplementosDataTable()
        MyBase.Tables.Add(Me.tableArticulos_PerfilSuplementos)
        Me.tableArticulos_UltimosPrecios = New Articulos_UltimosPreciosDataTable()
        MyBase.Tables.Add(Me.tableArticulos_UltimosPrecios)
        Me.tableDtTarifasWeb = New DtTarifasWebDataTable()
        MyBase.Tables.Add(Me.tableDtTarifasWeb)
        Me.tableModifPrecioUnArticulo = New ModifPrecioUnArticuloDataTable()
        MyBase.Tables.Add(Me.tableModifPrecioUnArticulo)
        ' The final False argument means navigation only. GetChildRows and GetParentRow work, but
        ' no cascade or referential checks are applied.
        Me.relationFK_Articulos_Escandallos_Articulos = New Global.System.Data.DataRelation("FK_Articulos_Escandallos_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_Escandallos.CodigoColumn}, false)
        ' Example: Articulos has rows coded A1 and B2, and Articulos_Escandallos has rows coded
        ' A1, A1 and C3. GetChildRows on the A1 parent returns two rows and on the B2 parent
        ' returns none. GetParentRow on the C3 row returns Nothing, because no constraint stopped
        ' C3 from being added.
        Me.Relations.Add(Me.relationFK_Articulos_Escandallos_Articulos)
        ' Building or adding a relation throws when the parent and child key columns have
        ' different data types. Articulos.Codigo and each child key column must therefore keep
        ' matching types.
        Me.relationFK_Articulos_Stock_Articulos = New Global.System.Data.DataRelation("FK_Articulos_Stock_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_Stock.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_Stock_Articulos)
        Me.relationFK_Articulos_PreciosPactados_Articulos = New Global.System.Data.DataRelation("FK_Articulos_PreciosPactados_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_PreciosPactados.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_PreciosPactados_Articulos)
        Me.relationFK_Articulos_Alternativos_Articulos = New Global.System.Data.DataRelation("FK_Articulos_Alternativos_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_Alternativos.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_Alternativos_Articulos)
        Me.relationFK_Articulos_Coeficientes_Articulos = New Global.System.Data.DataRelation("FK_Articulos_Coeficientes_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_Coeficientes.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_Coeficientes_Articulos)
        Me.relationArticulos_Articulos_UltimosPrecios = New Global.System.Data.DataRelation("Articulos_Articulos_UltimosPrecios", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_UltimosPrecios.CodigoColumn}, false)
        Me.Relations.Add(Me.relationArticulos_Articulos_UltimosPrecios)
        Me.relationFK_Articulos_TarifasFactur_Articulos = New Global.System.Data.DataRelation("FK_Articulos_TarifasFactur_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_TarifasFactur.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_TarifasFactur_Articulos)
        ' The child key here is the Articulo column, not Codigo. Renaming either column breaks
        ' this relation.
        Me.relationFK_Articulos_TyC_Articulos = New Global.System.Data.DataRelation("FK_Articulos_TyC_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_TyC.ArticuloColumn}, false)
        ' Because the key column of Articulos_TyC is Articulo, that column must share the data
        ' type of Articulos.Codigo for this relation to be built.
        Me.Relations.Add(Me.relationFK_Articulos_TyC_Articulos)
        ' Articulos_TyC_Definicion and Articulos_TyC_Stock relate to Articulos directly, not
        ' through Articulos_TyC. No relation here joins the TyC tables to each other.
        Me.relationFK_Articulos_TyC_Definicion_Articulos = New Global.System.Data.DataRelation("FK_Articulos_TyC_Definicion_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_TyC_Definicion.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_TyC_Definicion_Articulos)
        ' With no foreign key constraint behind any of these relations, the order in which
        ' Articulos and its child tables are filled does not matter.
        Me.relationFK_Articulos_Alergias_Articulos = New Global.System.Data.DataRelation("FK_Articulos_Alergias_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_Alergias.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_Alergias_Articulos)
        ' As with Articulos_TyC, this child table joins on Articulo rather than Codigo.
        Me.relationFK_Articulos_TyC_Stock_Articulos = New Global.System.Data.DataRelation("FK_Articulos_TyC_Stock_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_TyC_Stock.ArticuloColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_TyC_Stock_Articulos)
        ' The view tables, DtTarifasWeb and ModifPrecioUnArticulo, take part in no relation. Their
        ' rows are not reachable through parent or child navigation.
        Me.relationFK_Articulos_PerfilSuplementos_Articulos = New Global.System.Data.DataRelation("FK_Articulos_PerfilSuplementos_Articulos", New Global.System.Data.DataColumn() {Me.tableArticulos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_PerfilSuplementos.CodigoColumn}, false)
        ' This is the last relation added. Relations then holds twelve relations, and Articulos is
        ' the parent in each.
        Me.Relations.Add(Me.relationFK_Articulos_PerfilSuplementos_Articulos)
    End Sub
    
    ''' <summary>
    ''' Every ShouldSerialize function returns False. Property-based persistence skips the table
    ''' properties, and tables travel only as part of the dataset contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_Escandallos() As Boolean
        ' The function name must be ShouldSerialize followed by the exact property name for the
        ' component model to pair it with that property. Renaming one without the other breaks the
        ' pairing.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_Stock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_PreciosPactados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_Alternativos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_Coeficientes() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False here does not keep Articulos rows out of written XML or binary data. The
    ''' table is still written as part of the dataset contents, together with the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_TarifasFactur() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_TyC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_TyC_Definicion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaStockActualTyC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaListEspecial10() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaArticulosTarifas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTYC_StockTYCSinArtTYC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_Alergias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_TyC_Stock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVistaStockActualTyC1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_PerfilSuplementos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArticulos_UltimosPrecios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtTarifasWeb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeModifPrecioUnArticulo() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals trigger InitVars. The cached table and relation fields are re-read by name, so
    ''' a removed table's field becomes Nothing. Adding a table does not refresh the fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions fall through without a refresh. After a table is added, its
        ' typed property keeps the earlier reference, which is Nothing if no table of that name
        ' existed before.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' This call rebuilds every cached table and relation field, not only the one removed,
            ' so the other fields also pick up any other changes to the collections.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a complex type that is a sequence holding one xs:any in this dataset's namespace.
    ''' The full dataset schema is added to xs unless an identical one is already present for that
    ''' namespace. Identical means the serialized schemas match byte for byte, so a schema that
    ''' differs only in formatting counts as different and is added as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and serializable schema. No data
        ' from any other instance is involved.
        Dim ds As DsArticulos = New DsArticulos()
        ' No Name is set on this complex type, so it is anonymous.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The xs:any particle accepts elements from the dataset namespace only. The actual
        ' structure is described by the dataset schema that this method places in xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' GetSchemaSerializable gives the XmlSchema that describes this dataset's tables and
        ' columns. Its TargetNamespace is the dataset namespace that was set above.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison is needed only when xs already holds a schema for this target
        ' namespace. Otherwise control goes straight to xs.Add.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds the serialized dataset schema. s2 is reused for every candidate, so only
            ' two streams exist however many schemas share the namespace.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' dsSchema does not change inside the loop, so it is written to s1 once, before
                ' the candidates are walked.
                dsSchema.Write(s1)
                ' xs.Schemas(namespace) yields every schema in the set with that target namespace,
                ' so several candidates may be checked.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                ' Candidates are walked in the order the set returns them, and the first one
                ' accepted as identical ends the method.
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Clear s2 before writing each candidate schema. Otherwise bytes from a longer
                    ' earlier candidate would remain at the end and break the length test.
                    s2.SetLength(0)
                    ' Write leaves s2 positioned at its end, with Length equal to the candidate's
                    ' size.
                    schema.Write(s2)
                    ' Equal length is a cheap filter before the byte walk. Schemas of different
                    ' lengths can never be identical.
                    If (s1.Length = s2.Length) Then
                        ' Both writes left their streams at the end. Without rewinding,
                        ' s1.Position would already equal s1.Length, the walk below would not run,
                        ' and any candidate of equal length would be taken as a match. Example: s1
                        ' and s2 are both 500 bytes and differ at offset 37. After rewinding, the
                        ' walk stops after reading that offset with Position at 38, so the
                        ' candidate is rejected.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Stops at the first byte that differs or at the end of s1. The loop body
                        ' is empty because ReadByte advances both streams.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The schema is already
                        ' in xs, so the method returns without adding a duplicate.
                        If (s1.Position = s1.Length) Then
                            ' A Return inside Try still runs the Finally block, so both streams
                            ' are closed before the caller receives the type.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every way out: the early return, the
                ' end of the candidate loop, or an exception thrown by Write.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent from xs or no candidate matched. Adding here can
        ' put a second schema under the same target namespace.
        xs.Add(dsSchema)
        ' Both exits return the same type object built at the start. The only difference between
        ' them is whether xs gained a schema.
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Articulos_EscandallosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_EscandallosRow)
        
        ''' <summary>
        ''' Each column field stays Nothing until InitVars or InitClass assigns it. The column
        ''' properties below return whatever is cached here.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPMC As Global.System.Data.DataColumn
        
        Private columnUPC As Global.System.Data.DataColumn
        
        Private columnTotal_A_PMC As Global.System.Data.DataColumn
        
        Private columnTotal_A_UPC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName must equal the string that the dataset's InitVars passes to Tables for
            ' this table. Otherwise that lookup returns Nothing and the cached field stays empty
            ' after a refresh.
            Me.TableName = "Articulos_Escandallos"
            ' BeginInit and EndInit must stay paired around InitClass, because the table finishes
            ' its deferred initialization only when EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies per-table settings from an existing table but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' dataset, so values left at the dataset level stay inherited. table.DataSet must not be
        ''' Nothing, or the comparisons throw NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' TableName is copied so that the new table answers to the same name in the dataset's
            ' lookups by name.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is compared through ToString, so two cultures with the same name count as
            ' equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above that are compared against the dataset.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is a starting size hint for row storage, not a limit on the number
            ' of rows.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data. InitVars then
        ''' rebinds the cached column fields to those restored columns. Without it, every column
        ''' property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                ' Codigo is the child key for FK_Articulos_Escandallos_Articulos. Changing this
                ' column changes how recipe rows attach to their product.
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property
        
        ''' <summary>
        ''' Articulo is an ordinary column in this table; its relation to Articulos uses Codigo.
        ''' Articulos_TyC and Articulos_TyC_Stock are the other way round and join on Articulo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_A_PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_A_PMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_A_UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_A_UPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count. Browsable False keeps it out of designer property
                ' grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Articulos_EscandallosRow
            Get
                ' An index outside 0 to Count minus 1 throws from Rows. A row that is not an
                ' Articulos_EscandallosRow makes CType throw InvalidCastException.
                Return CType(Me.Rows(index),Articulos_EscandallosRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row in this table changes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Articulos_EscandallosRowChanging As Articulos_EscandallosRowChangeEventHandler
        
    End Class
    
End Class
