Partial Public Class DsImportaciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTImportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDTImportRow( _
                    ByVal Codigo As Integer,  _
                    ByVal Rapport As Boolean,  _
                    ByVal FicheroRapport As String,  _
                    ByVal SobreFamilias As Boolean,  _
                    ByVal FicheroFamilias As String,  _
                    ByVal SobreSubfamilias As Boolean,  _
                    ByVal FicheroSubfamilias As String,  _
                    ByVal SobreDepartamentos As Boolean,  _
                    ByVal FicheroDepartamentos As String,  _
                    ByVal SobreAlternativos As Boolean,  _
                    ByVal FicheroAlternativos As String,  _
                    ByVal ArtCrearIVAC As Boolean,  _
                    ByVal ArtCrearFamilia As Boolean,  _
                    ByVal ArtCrearSubfamilia As Boolean,  _
                    ByVal ArtCrearDepartamento As Boolean,  _
                    ByVal FicheroArticulos As String,  _
                    ByVal AlbaCCrearAlmacen As Boolean,  _
                    ByVal AlbaCCrearIVA As Boolean,  _
                    ByVal AlbaCTipoActualiz As Integer,  _
                    ByVal AlbaCUdSup As Boolean,  _
                    ByVal FicheroAlbaC As String,  _
                    ByVal Separador As String,  _
                    ByVal TipoArticulos As Integer,  _
                    ByVal SobreClientes As Boolean,  _
                    ByVal CliCrearFP As Boolean,  _
                    ByVal CliCrearCP As Boolean,  _
                    ByVal FicheroClientes As String,  _
                    ByVal SobreProveedores As Boolean,  _
                    ByVal ProvCrearCP As Boolean,  _
                    ByVal ProvCrearFP As Boolean,  _
                    ByVal FicheroProveedores As String,  _
                    ByVal SobreCamareros As Boolean,  _
                    ByVal CamCrearCP As Boolean,  _
                    ByVal FicheroCamareros As String,  _
                    ByVal ArtCrearIVAV As Boolean,  _
                    ByVal ArtCrearProveedor As Boolean,  _
                    ByVal AlbaCPedirConfirm As Boolean,  _
                    ByVal FicheroClientesSDO As String,  _
                    ByVal SobreClientesSDO As Boolean,  _
                    ByVal ClientesSDOCrearCP As Boolean,  _
                    ByVal ClientesSDOCrearCalle As Boolean,  _
                    ByVal ArtCrearDescrAbrev As Boolean,  _
                    ByVal ArtCrearDescrGraf As Boolean,  _
                    ByVal SobrePuntos As Boolean,  _
                    ByVal FicheroPuntos As String,  _
                    ByVal SobrePoblaciones As Boolean,  _
                    ByVal FicheroPoblaciones As String,  _
                    ByVal ArtInventariable As Boolean,  _
                    ByVal AlbaCCambioUPC As Boolean,  _
                    ByVal FicheroArticulosTyC As String,  _
                    ByVal ArtTyCCrearIVAC As Boolean,  _
                    ByVal ArtTyCCrearIVAV As Boolean,  _
                    ByVal ArtTyCCrearProveedor As Boolean,  _
                    ByVal ArtTyCCrearFamilia As Boolean,  _
                    ByVal ArtTyCCrearSubfamilia As Boolean,  _
                    ByVal ArtTyCCrearDepartamento As Boolean,  _
                    ByVal FicheroSITyC As String,  _
                    ByVal SICrearAlmacenTyC As Boolean,  _
                    ByVal ArtArticuloTPV As Boolean,  _
                    ByVal ArtPrecioModif As Boolean,  _
                    ByVal ArtVendible As Boolean,  _
                    ByVal CrearMinMax As Boolean,  _
                    ByVal FicheroMinMax As String,  _
                    ByVal SobreZonas As Boolean,  _
                    ByVal FicheroZonas As String,  _
                    ByVal SobreCalles As Boolean,  _
                    ByVal CallesCPCrear As Boolean,  _
                    ByVal FicheroCalles As String,  _
                    ByVal CallesZonaCrear As Boolean) As DTImportRow
            Dim rowDTImportRow As DTImportRow = CType(Me.NewRow,DTImportRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Rapport, FicheroRapport, SobreFamilias, FicheroFamilias, SobreSubfamilias, FicheroSubfamilias, SobreDepartamentos, FicheroDepartamentos, SobreAlternativos, FicheroAlternativos, ArtCrearIVAC, ArtCrearFamilia, ArtCrearSubfamilia, ArtCrearDepartamento, FicheroArticulos, AlbaCCrearAlmacen, AlbaCCrearIVA, AlbaCTipoActualiz, AlbaCUdSup, FicheroAlbaC, Separador, TipoArticulos, SobreClientes, CliCrearFP, CliCrearCP, FicheroClientes, SobreProveedores, ProvCrearCP, ProvCrearFP, FicheroProveedores, SobreCamareros, CamCrearCP, FicheroCamareros, ArtCrearIVAV, ArtCrearProveedor, AlbaCPedirConfirm, FicheroClientesSDO, SobreClientesSDO, ClientesSDOCrearCP, ClientesSDOCrearCalle, ArtCrearDescrAbrev, ArtCrearDescrGraf, SobrePuntos, FicheroPuntos, SobrePoblaciones, FicheroPoblaciones, ArtInventariable, AlbaCCambioUPC, FicheroArticulosTyC, ArtTyCCrearIVAC, ArtTyCCrearIVAV, ArtTyCCrearProveedor, ArtTyCCrearFamilia, ArtTyCCrearSubfamilia, ArtTyCCrearDepartamento, FicheroSITyC, SICrearAlmacenTyC, ArtArticuloTPV, ArtPrecioModif, ArtVendible, CrearMinMax, FicheroMinMax, SobreZonas, FicheroZonas, SobreCalles, CallesCPCrear, FicheroCalles, CallesZonaCrear}
            rowDTImportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTImportRow)
            Return rowDTImportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As DTImportRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DTImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTImportDataTable = CType(MyBase.Clone,DTImportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTImportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnSobreFamilias = MyBase.Columns("SobreFamilias")
            Me.columnFicheroFamilias = MyBase.Columns("FicheroFamilias")
            Me.columnSobreSubfamilias = MyBase.Columns("SobreSubfamilias")
            Me.columnFicheroSubfamilias = MyBase.Columns("FicheroSubfamilias")
            Me.columnSobreDepartamentos = MyBase.Columns("SobreDepartamentos")
            Me.columnFicheroDepartamentos = MyBase.Columns("FicheroDepartamentos")
            Me.columnSobreAlternativos = MyBase.Columns("SobreAlternativos")
            Me.columnFicheroAlternativos = MyBase.Columns("FicheroAlternativos")
            Me.columnArtCrearIVAC = MyBase.Columns("ArtCrearIVAC")
            Me.columnArtCrearFamilia = MyBase.Columns("ArtCrearFamilia")
            Me.columnArtCrearSubfamilia = MyBase.Columns("ArtCrearSubfamilia")
            Me.columnArtCrearDepartamento = MyBase.Columns("ArtCrearDepartamento")
            Me.columnFicheroArticulos = MyBase.Columns("FicheroArticulos")
            Me.columnAlbaCCrearAlmacen = MyBase.Columns("AlbaCCrearAlmacen")
            Me.columnAlbaCCrearIVA = MyBase.Columns("AlbaCCrearIVA")
            Me.columnAlbaCTipoActualiz = MyBase.Columns("AlbaCTipoActualiz")
            Me.columnAlbaCUdSup = MyBase.Columns("AlbaCUdSup")
            Me.columnFicheroAlbaC = MyBase.Columns("FicheroAlbaC")
            Me.columnSeparador = MyBase.Columns("Separador")
            Me.columnTipoArticulos = MyBase.Columns("TipoArticulos")
            Me.columnSobreClientes = MyBase.Columns("SobreClientes")
            Me.columnCliCrearFP = MyBase.Columns("CliCrearFP")
            Me.columnCliCrearCP = MyBase.Columns("CliCrearCP")
            Me.columnFicheroClientes = MyBase.Columns("FicheroClientes")
            Me.columnSobreProveedores = MyBase.Columns("SobreProveedores")
            Me.columnProvCrearCP = MyBase.Columns("ProvCrearCP")
            Me.columnProvCrearFP = MyBase.Columns("ProvCrearFP")
            Me.columnFicheroProveedores = MyBase.Columns("FicheroProveedores")
            Me.columnSobreCamareros = MyBase.Columns("SobreCamareros")
            Me.columnCamCrearCP = MyBase.Columns("CamCrearCP")
            Me.columnFicheroCamareros = MyBase.Columns("FicheroCamareros")
            Me.columnArtCrearIVAV = MyBase.Columns("ArtCrearIVAV")
            Me.columnArtCrearProveedor = MyBase.Columns("ArtCrearProveedor")
            Me.columnAlbaCPedirConfirm = MyBase.Columns("AlbaCPedirConfirm")
            Me.columnFicheroClientesSDO = MyBase.Columns("FicheroClientesSDO")
            Me.columnSobreClientesSDO = MyBase.Columns("SobreClientesSDO")
            Me.columnClientesSDOCrearCP = MyBase.Columns("ClientesSDOCrearCP")
            Me.columnClientesSDOCrearCalle = MyBase.Columns("ClientesSDOCrearCalle")
            Me.columnArtCrearDescrAbrev = MyBase.Columns("ArtCrearDescrAbrev")
            Me.columnArtCrearDescrGraf = MyBase.Columns("ArtCrearDescrGraf")
            Me.columnSobrePuntos = MyBase.Columns("SobrePuntos")
            Me.columnFicheroPuntos = MyBase.Columns("FicheroPuntos")
            Me.columnSobrePoblaciones = MyBase.Columns("SobrePoblaciones")
            Me.columnFicheroPoblaciones = MyBase.Columns("FicheroPoblaciones")
            Me.columnArtInventariable = MyBase.Columns("ArtInventariable")
            Me.columnAlbaCCambioUPC = MyBase.Columns("AlbaCCambioUPC")
            Me.columnFicheroArticulosTyC = MyBase.Columns("FicheroArticulosTyC")
            Me.columnArtTyCCrearIVAC = MyBase.Columns("ArtTyCCrearIVAC")
            Me.columnArtTyCCrearIVAV = MyBase.Columns("ArtTyCCrearIVAV")
            Me.columnArtTyCCrearProveedor = MyBase.Columns("ArtTyCCrearProveedor")
            Me.columnArtTyCCrearFamilia = MyBase.Columns("ArtTyCCrearFamilia")
            Me.columnArtTyCCrearSubfamilia = MyBase.Columns("ArtTyCCrearSubfamilia")
            Me.columnArtTyCCrearDepartamento = MyBase.Columns("ArtTyCCrearDepartamento")
            Me.columnFicheroSITyC = MyBase.Columns("FicheroSITyC")
            Me.columnSICrearAlmacenTyC = MyBase.Columns("SICrearAlmacenTyC")
            Me.columnArtArticuloTPV = MyBase.Columns("ArtArticuloTPV")
            Me.columnArtPrecioModif = MyBase.Columns("ArtPrecioModif")
            Me.columnArtVendible = MyBase.Columns("ArtVendible")
            Me.columnCrearMinMax = MyBase.Columns("CrearMinMax")
            Me.columnFicheroMinMax = MyBase.Columns("FicheroMinMax")
            Me.columnSobreZonas = MyBase.Columns("SobreZonas")
            Me.columnFicheroZonas = MyBase.Columns("FicheroZonas")
            Me.columnSobreCalles = MyBase.Columns("SobreCalles")
            Me.columnCallesCPCrear = MyBase.Columns("CallesCPCrear")
            Me.columnFicheroCalles = MyBase.Columns("FicheroCalles")
            Me.columnCallesZonaCrear = MyBase.Columns("CallesZonaCrear")
        End Sub
        
    End Class
    
End Class
