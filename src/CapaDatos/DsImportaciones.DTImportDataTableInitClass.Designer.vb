Partial Public Class DsImportaciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTImportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            Me.columnSobreFamilias = New Global.System.Data.DataColumn("SobreFamilias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreFamilias)
            Me.columnFicheroFamilias = New Global.System.Data.DataColumn("FicheroFamilias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroFamilias)
            Me.columnSobreSubfamilias = New Global.System.Data.DataColumn("SobreSubfamilias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreSubfamilias)
            Me.columnFicheroSubfamilias = New Global.System.Data.DataColumn("FicheroSubfamilias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroSubfamilias)
            Me.columnSobreDepartamentos = New Global.System.Data.DataColumn("SobreDepartamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreDepartamentos)
            Me.columnFicheroDepartamentos = New Global.System.Data.DataColumn("FicheroDepartamentos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroDepartamentos)
            Me.columnSobreAlternativos = New Global.System.Data.DataColumn("SobreAlternativos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreAlternativos)
            Me.columnFicheroAlternativos = New Global.System.Data.DataColumn("FicheroAlternativos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroAlternativos)
            Me.columnArtCrearIVAC = New Global.System.Data.DataColumn("ArtCrearIVAC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtCrearIVAC)
            Me.columnArtCrearFamilia = New Global.System.Data.DataColumn("ArtCrearFamilia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtCrearFamilia)
            Me.columnArtCrearSubfamilia = New Global.System.Data.DataColumn("ArtCrearSubfamilia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtCrearSubfamilia)
            Me.columnArtCrearDepartamento = New Global.System.Data.DataColumn("ArtCrearDepartamento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtCrearDepartamento)
            Me.columnFicheroArticulos = New Global.System.Data.DataColumn("FicheroArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroArticulos)
            Me.columnAlbaCCrearAlmacen = New Global.System.Data.DataColumn("AlbaCCrearAlmacen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCCrearAlmacen)
            Me.columnAlbaCCrearIVA = New Global.System.Data.DataColumn("AlbaCCrearIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCCrearIVA)
            Me.columnAlbaCTipoActualiz = New Global.System.Data.DataColumn("AlbaCTipoActualiz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCTipoActualiz)
            Me.columnAlbaCUdSup = New Global.System.Data.DataColumn("AlbaCUdSup", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCUdSup)
            Me.columnFicheroAlbaC = New Global.System.Data.DataColumn("FicheroAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroAlbaC)
            Me.columnSeparador = New Global.System.Data.DataColumn("Separador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador)
            Me.columnTipoArticulos = New Global.System.Data.DataColumn("TipoArticulos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoArticulos)
            Me.columnSobreClientes = New Global.System.Data.DataColumn("SobreClientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreClientes)
            Me.columnCliCrearFP = New Global.System.Data.DataColumn("CliCrearFP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliCrearFP)
            Me.columnCliCrearCP = New Global.System.Data.DataColumn("CliCrearCP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliCrearCP)
            Me.columnFicheroClientes = New Global.System.Data.DataColumn("FicheroClientes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroClientes)
            Me.columnSobreProveedores = New Global.System.Data.DataColumn("SobreProveedores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreProveedores)
            Me.columnProvCrearCP = New Global.System.Data.DataColumn("ProvCrearCP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvCrearCP)
            Me.columnProvCrearFP = New Global.System.Data.DataColumn("ProvCrearFP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvCrearFP)
            Me.columnFicheroProveedores = New Global.System.Data.DataColumn("FicheroProveedores", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroProveedores)
            Me.columnSobreCamareros = New Global.System.Data.DataColumn("SobreCamareros", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreCamareros)
            Me.columnCamCrearCP = New Global.System.Data.DataColumn("CamCrearCP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamCrearCP)
            Me.columnFicheroCamareros = New Global.System.Data.DataColumn("FicheroCamareros", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroCamareros)
            Me.columnArtCrearIVAV = New Global.System.Data.DataColumn("ArtCrearIVAV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtCrearIVAV)
            Me.columnArtCrearProveedor = New Global.System.Data.DataColumn("ArtCrearProveedor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtCrearProveedor)
            Me.columnAlbaCPedirConfirm = New Global.System.Data.DataColumn("AlbaCPedirConfirm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCPedirConfirm)
            Me.columnFicheroClientesSDO = New Global.System.Data.DataColumn("FicheroClientesSDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroClientesSDO)
            Me.columnSobreClientesSDO = New Global.System.Data.DataColumn("SobreClientesSDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreClientesSDO)
            Me.columnClientesSDOCrearCP = New Global.System.Data.DataColumn("ClientesSDOCrearCP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientesSDOCrearCP)
            Me.columnClientesSDOCrearCalle = New Global.System.Data.DataColumn("ClientesSDOCrearCalle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientesSDOCrearCalle)
            Me.columnArtCrearDescrAbrev = New Global.System.Data.DataColumn("ArtCrearDescrAbrev", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtCrearDescrAbrev)
            Me.columnArtCrearDescrGraf = New Global.System.Data.DataColumn("ArtCrearDescrGraf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtCrearDescrGraf)
            Me.columnSobrePuntos = New Global.System.Data.DataColumn("SobrePuntos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobrePuntos)
            Me.columnFicheroPuntos = New Global.System.Data.DataColumn("FicheroPuntos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroPuntos)
            Me.columnSobrePoblaciones = New Global.System.Data.DataColumn("SobrePoblaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobrePoblaciones)
            Me.columnFicheroPoblaciones = New Global.System.Data.DataColumn("FicheroPoblaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroPoblaciones)
            Me.columnArtInventariable = New Global.System.Data.DataColumn("ArtInventariable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtInventariable)
            Me.columnAlbaCCambioUPC = New Global.System.Data.DataColumn("AlbaCCambioUPC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCCambioUPC)
            Me.columnFicheroArticulosTyC = New Global.System.Data.DataColumn("FicheroArticulosTyC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroArticulosTyC)
            Me.columnArtTyCCrearIVAC = New Global.System.Data.DataColumn("ArtTyCCrearIVAC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtTyCCrearIVAC)
            Me.columnArtTyCCrearIVAV = New Global.System.Data.DataColumn("ArtTyCCrearIVAV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtTyCCrearIVAV)
            Me.columnArtTyCCrearProveedor = New Global.System.Data.DataColumn("ArtTyCCrearProveedor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtTyCCrearProveedor)
            Me.columnArtTyCCrearFamilia = New Global.System.Data.DataColumn("ArtTyCCrearFamilia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtTyCCrearFamilia)
            Me.columnArtTyCCrearSubfamilia = New Global.System.Data.DataColumn("ArtTyCCrearSubfamilia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtTyCCrearSubfamilia)
            Me.columnArtTyCCrearDepartamento = New Global.System.Data.DataColumn("ArtTyCCrearDepartamento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtTyCCrearDepartamento)
            Me.columnFicheroSITyC = New Global.System.Data.DataColumn("FicheroSITyC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroSITyC)
            Me.columnSICrearAlmacenTyC = New Global.System.Data.DataColumn("SICrearAlmacenTyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSICrearAlmacenTyC)
            Me.columnArtArticuloTPV = New Global.System.Data.DataColumn("ArtArticuloTPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtArticuloTPV)
            Me.columnArtPrecioModif = New Global.System.Data.DataColumn("ArtPrecioModif", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtPrecioModif)
            Me.columnArtVendible = New Global.System.Data.DataColumn("ArtVendible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtVendible)
            Me.columnCrearMinMax = New Global.System.Data.DataColumn("CrearMinMax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrearMinMax)
            Me.columnFicheroMinMax = New Global.System.Data.DataColumn("FicheroMinMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroMinMax)
            Me.columnSobreZonas = New Global.System.Data.DataColumn("SobreZonas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreZonas)
            Me.columnFicheroZonas = New Global.System.Data.DataColumn("FicheroZonas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroZonas)
            Me.columnSobreCalles = New Global.System.Data.DataColumn("SobreCalles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreCalles)
            Me.columnCallesCPCrear = New Global.System.Data.DataColumn("CallesCPCrear", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallesCPCrear)
            Me.columnFicheroCalles = New Global.System.Data.DataColumn("FicheroCalles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroCalles)
            Me.columnCallesZonaCrear = New Global.System.Data.DataColumn("CallesZonaCrear", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallesZonaCrear)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnRapport.AllowDBNull = false
            Me.columnRapport.DefaultValue = false
            Me.columnFicheroRapport.AllowDBNull = false
            Me.columnFicheroRapport.DefaultValue = CType("",String)
            Me.columnSobreFamilias.AllowDBNull = false
            Me.columnSobreFamilias.DefaultValue = false
            Me.columnFicheroFamilias.AllowDBNull = false
            Me.columnFicheroFamilias.DefaultValue = CType("",String)
            Me.columnSobreSubfamilias.AllowDBNull = false
            Me.columnSobreSubfamilias.DefaultValue = false
            Me.columnFicheroSubfamilias.AllowDBNull = false
            Me.columnFicheroSubfamilias.DefaultValue = CType("",String)
            Me.columnSobreDepartamentos.AllowDBNull = false
            Me.columnSobreDepartamentos.DefaultValue = false
            Me.columnFicheroDepartamentos.AllowDBNull = false
            Me.columnFicheroDepartamentos.DefaultValue = CType("",String)
            Me.columnSobreAlternativos.AllowDBNull = false
            Me.columnSobreAlternativos.DefaultValue = false
            Me.columnFicheroAlternativos.AllowDBNull = false
            Me.columnFicheroAlternativos.DefaultValue = CType("",String)
            Me.columnArtCrearIVAC.AllowDBNull = false
            Me.columnArtCrearIVAC.DefaultValue = false
            Me.columnArtCrearFamilia.AllowDBNull = false
            Me.columnArtCrearFamilia.DefaultValue = false
            Me.columnArtCrearSubfamilia.AllowDBNull = false
            Me.columnArtCrearSubfamilia.DefaultValue = false
            Me.columnArtCrearDepartamento.AllowDBNull = false
            Me.columnArtCrearDepartamento.DefaultValue = false
            Me.columnFicheroArticulos.AllowDBNull = false
            Me.columnFicheroArticulos.DefaultValue = CType("",String)
            Me.columnAlbaCCrearAlmacen.AllowDBNull = false
            Me.columnAlbaCCrearAlmacen.DefaultValue = false
            Me.columnAlbaCCrearIVA.AllowDBNull = false
            Me.columnAlbaCCrearIVA.DefaultValue = false
            Me.columnAlbaCTipoActualiz.AllowDBNull = false
            Me.columnAlbaCTipoActualiz.DefaultValue = CType(1,Integer)
            Me.columnAlbaCUdSup.AllowDBNull = false
            Me.columnAlbaCUdSup.DefaultValue = false
            Me.columnFicheroAlbaC.AllowDBNull = false
            Me.columnFicheroAlbaC.DefaultValue = CType("",String)
            Me.columnSeparador.AllowDBNull = false
            Me.columnSeparador.DefaultValue = CType("|",String)
            Me.columnSeparador.MaxLength = 1
            Me.columnTipoArticulos.AllowDBNull = false
            Me.columnTipoArticulos.DefaultValue = CType(1,Integer)
            Me.columnSobreClientes.AllowDBNull = false
            Me.columnSobreClientes.DefaultValue = false
            Me.columnCliCrearFP.AllowDBNull = false
            Me.columnCliCrearFP.DefaultValue = false
            Me.columnCliCrearCP.AllowDBNull = false
            Me.columnCliCrearCP.DefaultValue = false
            Me.columnFicheroClientes.AllowDBNull = false
            Me.columnFicheroClientes.DefaultValue = CType("",String)
            Me.columnSobreProveedores.AllowDBNull = false
            Me.columnSobreProveedores.DefaultValue = false
            Me.columnProvCrearCP.AllowDBNull = false
            Me.columnProvCrearCP.DefaultValue = false
            Me.columnProvCrearFP.AllowDBNull = false
            Me.columnProvCrearFP.DefaultValue = false
            Me.columnFicheroProveedores.AllowDBNull = false
            Me.columnFicheroProveedores.DefaultValue = CType("",String)
            Me.columnSobreCamareros.AllowDBNull = false
            Me.columnSobreCamareros.DefaultValue = false
            Me.columnCamCrearCP.AllowDBNull = false
            Me.columnCamCrearCP.DefaultValue = false
            Me.columnFicheroCamareros.AllowDBNull = false
            Me.columnFicheroCamareros.DefaultValue = CType("",String)
            Me.columnArtCrearIVAV.AllowDBNull = false
            Me.columnArtCrearIVAV.DefaultValue = false
            Me.columnArtCrearProveedor.AllowDBNull = false
            Me.columnArtCrearProveedor.DefaultValue = false
            Me.columnAlbaCPedirConfirm.AllowDBNull = false
            Me.columnAlbaCPedirConfirm.DefaultValue = false
            Me.columnFicheroClientesSDO.AllowDBNull = false
            Me.columnFicheroClientesSDO.DefaultValue = CType("",String)
            Me.columnSobreClientesSDO.AllowDBNull = false
            Me.columnSobreClientesSDO.DefaultValue = false
            Me.columnClientesSDOCrearCP.AllowDBNull = false
            Me.columnClientesSDOCrearCP.DefaultValue = false
            Me.columnClientesSDOCrearCalle.AllowDBNull = false
            Me.columnClientesSDOCrearCalle.DefaultValue = false
            Me.columnArtCrearDescrAbrev.AllowDBNull = false
            Me.columnArtCrearDescrAbrev.DefaultValue = false
            Me.columnArtCrearDescrGraf.AllowDBNull = false
            Me.columnArtCrearDescrGraf.DefaultValue = false
            Me.columnSobrePuntos.AllowDBNull = false
            Me.columnSobrePuntos.DefaultValue = false
            Me.columnFicheroPuntos.AllowDBNull = false
            Me.columnFicheroPuntos.DefaultValue = CType("",String)
            Me.columnSobrePoblaciones.AllowDBNull = false
            Me.columnSobrePoblaciones.DefaultValue = false
            Me.columnFicheroPoblaciones.AllowDBNull = false
            Me.columnFicheroPoblaciones.DefaultValue = CType("",String)
            Me.columnArtInventariable.AllowDBNull = false
            Me.columnArtInventariable.DefaultValue = false
            Me.columnAlbaCCambioUPC.AllowDBNull = false
            Me.columnAlbaCCambioUPC.DefaultValue = false
            Me.columnFicheroArticulosTyC.AllowDBNull = false
            Me.columnArtTyCCrearIVAC.AllowDBNull = false
            Me.columnArtTyCCrearIVAC.DefaultValue = false
            Me.columnArtTyCCrearIVAV.AllowDBNull = false
            Me.columnArtTyCCrearIVAV.DefaultValue = false
            Me.columnArtTyCCrearProveedor.AllowDBNull = false
            Me.columnArtTyCCrearProveedor.DefaultValue = false
            Me.columnArtTyCCrearFamilia.AllowDBNull = false
            Me.columnArtTyCCrearFamilia.DefaultValue = false
            Me.columnArtTyCCrearSubfamilia.AllowDBNull = false
            Me.columnArtTyCCrearSubfamilia.DefaultValue = false
            Me.columnArtTyCCrearDepartamento.AllowDBNull = false
            Me.columnArtTyCCrearDepartamento.DefaultValue = false
            Me.columnFicheroSITyC.AllowDBNull = false
            Me.columnFicheroSITyC.DefaultValue = CType("",String)
            Me.columnSICrearAlmacenTyC.AllowDBNull = false
            Me.columnSICrearAlmacenTyC.DefaultValue = false
            Me.columnArtArticuloTPV.DefaultValue = false
            Me.columnArtPrecioModif.DefaultValue = false
            Me.columnArtVendible.DefaultValue = true
            Me.columnCrearMinMax.AllowDBNull = false
            Me.columnCrearMinMax.DefaultValue = false
            Me.columnFicheroMinMax.AllowDBNull = false
            Me.columnFicheroMinMax.DefaultValue = CType("",String)
            Me.columnSobreZonas.AllowDBNull = false
            Me.columnSobreZonas.DefaultValue = false
            Me.columnFicheroZonas.AllowDBNull = false
            Me.columnFicheroZonas.DefaultValue = CType("",String)
            Me.columnSobreCalles.AllowDBNull = false
            Me.columnSobreCalles.DefaultValue = false
            Me.columnCallesCPCrear.AllowDBNull = false
            Me.columnCallesCPCrear.DefaultValue = false
            Me.columnFicheroCalles.AllowDBNull = false
            Me.columnFicheroCalles.DefaultValue = CType("",String)
            Me.columnCallesZonaCrear.AllowDBNull = false
            Me.columnCallesZonaCrear.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDTImportRow() As DTImportRow
            Return CType(Me.NewRow,DTImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTImportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DTImportRowChangedEvent) Is Nothing) Then
                RaiseEvent DTImportRowChanged(Me, New DTImportRowChangeEvent(CType(e.Row,DTImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DTImportRowChangingEvent) Is Nothing) Then
                RaiseEvent DTImportRowChanging(Me, New DTImportRowChangeEvent(CType(e.Row,DTImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DTImportRowDeletedEvent) Is Nothing) Then
                RaiseEvent DTImportRowDeleted(Me, New DTImportRowChangeEvent(CType(e.Row,DTImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DTImportRowDeletingEvent) Is Nothing) Then
                RaiseEvent DTImportRowDeleting(Me, New DTImportRowChangeEvent(CType(e.Row,DTImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDTImportRow(ByVal row As DTImportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsImportaciones = New DsImportaciones()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DTImportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
