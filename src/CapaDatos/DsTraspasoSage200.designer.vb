Option Strict Off
Option Explicit On

Partial Public Class DsTraspasoSage200
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlanContableDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlanContableRow)
        
        Private columnCodigoEmpresa As Global.System.Data.DataColumn
        
        Private columnCodigoCuenta As Global.System.Data.DataColumn
        
        Private columnCuenta As Global.System.Data.DataColumn
        
        Private columnClienteOProveedor As Global.System.Data.DataColumn
        
        Private columnClienteProveedor As Global.System.Data.DataColumn
        
        Private columnSiglaNacion As Global.System.Data.DataColumn
        
        Private columnCifDni As Global.System.Data.DataColumn
        
        Private columnCifEuropeo As Global.System.Data.DataColumn
        
        Private columnTipoDocumentoPersona As Global.System.Data.DataColumn
        
        Private columnCodigoTerritorio As Global.System.Data.DataColumn
        
        Private columnDomicilio As Global.System.Data.DataColumn
        
        Private columnCodigoPostal As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnCodigoProvincia As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnCodigoNacion As Global.System.Data.DataColumn
        
        Private columnNacion As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnCodigoTransaccion As Global.System.Data.DataColumn
        
        Private columnContrapartida As Global.System.Data.DataColumn
        
        Private columnCodigoIva As Global.System.Data.DataColumn
        
        Private columnCodigoRetencion As Global.System.Data.DataColumn
        
        Private columnCodigoCondiciones As Global.System.Data.DataColumn
        
        Private columnFormaDePago As Global.System.Data.DataColumn
        
        Private columnNumeroPlazos As Global.System.Data.DataColumn
        
        Private columnDiasPrimerPlazo As Global.System.Data.DataColumn
        
        Private columnDiasEntrePlazos As Global.System.Data.DataColumn
        
        Private columnDiasFijo1 As Global.System.Data.DataColumn
        
        Private columnDiasFijo2 As Global.System.Data.DataColumn
        
        Private columnCodigoBanco As Global.System.Data.DataColumn
        
        Private columnCodigoAgencia As Global.System.Data.DataColumn
        
        Private columnDC As Global.System.Data.DataColumn
        
        Private columnCCC As Global.System.Data.DataColumn
        
        Private columnIBAN As Global.System.Data.DataColumn
        
        Private columnReferenciaMandato As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PlanContableRowChanged As PlanContableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PlanContableRowDeleting As PlanContableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PlanContableRowDeleted As PlanContableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPlanContableRow(ByVal row As PlanContableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPlanContableRow(ByVal CodigoEmpresa As String, ByVal CodigoCuenta As String, ByVal Cuenta As String, ByVal ClienteOProveedor As String, ByVal ClienteProveedor As String, ByVal SiglaNacion As String, ByVal CifDni As String, ByVal CifEuropeo As String, ByVal TipoDocumentoPersona As String, ByVal CodigoTerritorio As String, ByVal Domicilio As String, ByVal CodigoPostal As String, ByVal Municipio As String, ByVal CodigoProvincia As String, ByVal Provincia As String, ByVal CodigoNacion As String, ByVal Nacion As String, ByVal Telefono As String, ByVal Email As String, ByVal CodigoTransaccion As String, ByVal Contrapartida As String, ByVal CodigoIva As String, ByVal CodigoRetencion As String, ByVal CodigoCondiciones As String, ByVal FormaDePago As String, ByVal NumeroPlazos As String, ByVal DiasPrimerPlazo As String, ByVal DiasEntrePlazos As String, ByVal DiasFijo1 As String, ByVal DiasFijo2 As String, ByVal CodigoBanco As String, ByVal CodigoAgencia As String, ByVal DC As String, ByVal CCC As String, ByVal IBAN As String, ByVal ReferenciaMandato As String) As PlanContableRow
            Dim rowPlanContableRow As PlanContableRow = CType(Me.NewRow,PlanContableRow)
            Dim columnValuesArray() As Object = New Object() {CodigoEmpresa, CodigoCuenta, Cuenta, ClienteOProveedor, ClienteProveedor, SiglaNacion, CifDni, CifEuropeo, TipoDocumentoPersona, CodigoTerritorio, Domicilio, CodigoPostal, Municipio, CodigoProvincia, Provincia, CodigoNacion, Nacion, Telefono, Email, CodigoTransaccion, Contrapartida, CodigoIva, CodigoRetencion, CodigoCondiciones, FormaDePago, NumeroPlazos, DiasPrimerPlazo, DiasEntrePlazos, DiasFijo1, DiasFijo2, CodigoBanco, CodigoAgencia, DC, CCC, IBAN, ReferenciaMandato}
            rowPlanContableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlanContableRow)
            Return rowPlanContableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlanContableDataTable = CType(MyBase.Clone,PlanContableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlanContableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigoEmpresa = MyBase.Columns("CodigoEmpresa")
            Me.columnCodigoCuenta = MyBase.Columns("CodigoCuenta")
            Me.columnCuenta = MyBase.Columns("Cuenta")
            Me.columnClienteOProveedor = MyBase.Columns("ClienteOProveedor")
            Me.columnClienteProveedor = MyBase.Columns("ClienteProveedor")
            Me.columnSiglaNacion = MyBase.Columns("SiglaNacion")
            Me.columnCifDni = MyBase.Columns("CifDni")
            Me.columnCifEuropeo = MyBase.Columns("CifEuropeo")
            Me.columnTipoDocumentoPersona = MyBase.Columns("TipoDocumentoPersona")
            Me.columnCodigoTerritorio = MyBase.Columns("CodigoTerritorio")
            Me.columnDomicilio = MyBase.Columns("Domicilio")
            Me.columnCodigoPostal = MyBase.Columns("CodigoPostal")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnCodigoProvincia = MyBase.Columns("CodigoProvincia")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnCodigoNacion = MyBase.Columns("CodigoNacion")
            Me.columnNacion = MyBase.Columns("Nacion")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnCodigoTransaccion = MyBase.Columns("CodigoTransaccion")
            Me.columnContrapartida = MyBase.Columns("Contrapartida")
            Me.columnCodigoIva = MyBase.Columns("CodigoIva")
            Me.columnCodigoRetencion = MyBase.Columns("CodigoRetencion")
            Me.columnCodigoCondiciones = MyBase.Columns("CodigoCondiciones")
            Me.columnFormaDePago = MyBase.Columns("FormaDePago")
            Me.columnNumeroPlazos = MyBase.Columns("NumeroPlazos")
            Me.columnDiasPrimerPlazo = MyBase.Columns("DiasPrimerPlazo")
            Me.columnDiasEntrePlazos = MyBase.Columns("DiasEntrePlazos")
            Me.columnDiasFijo1 = MyBase.Columns("DiasFijo1")
            Me.columnDiasFijo2 = MyBase.Columns("DiasFijo2")
            Me.columnCodigoBanco = MyBase.Columns("CodigoBanco")
            Me.columnCodigoAgencia = MyBase.Columns("CodigoAgencia")
            Me.columnDC = MyBase.Columns("DC")
            Me.columnCCC = MyBase.Columns("CCC")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnReferenciaMandato = MyBase.Columns("ReferenciaMandato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigoEmpresa = New Global.System.Data.DataColumn("CodigoEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoEmpresa)
            Me.columnCodigoCuenta = New Global.System.Data.DataColumn("CodigoCuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCuenta)
            Me.columnCuenta = New Global.System.Data.DataColumn("Cuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta)
            Me.columnClienteOProveedor = New Global.System.Data.DataColumn("ClienteOProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteOProveedor)
            Me.columnClienteProveedor = New Global.System.Data.DataColumn("ClienteProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteProveedor)
            Me.columnSiglaNacion = New Global.System.Data.DataColumn("SiglaNacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiglaNacion)
            Me.columnCifDni = New Global.System.Data.DataColumn("CifDni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCifDni)
            Me.columnCifEuropeo = New Global.System.Data.DataColumn("CifEuropeo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCifEuropeo)
            Me.columnTipoDocumentoPersona = New Global.System.Data.DataColumn("TipoDocumentoPersona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumentoPersona)
            Me.columnCodigoTerritorio = New Global.System.Data.DataColumn("CodigoTerritorio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTerritorio)
            Me.columnDomicilio = New Global.System.Data.DataColumn("Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio)
            Me.columnCodigoPostal = New Global.System.Data.DataColumn("CodigoPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostal)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnCodigoProvincia = New Global.System.Data.DataColumn("CodigoProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoProvincia)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnCodigoNacion = New Global.System.Data.DataColumn("CodigoNacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoNacion)
            Me.columnNacion = New Global.System.Data.DataColumn("Nacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacion)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnCodigoTransaccion = New Global.System.Data.DataColumn("CodigoTransaccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTransaccion)
            Me.columnContrapartida = New Global.System.Data.DataColumn("Contrapartida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContrapartida)
            Me.columnCodigoIva = New Global.System.Data.DataColumn("CodigoIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoIva)
            Me.columnCodigoRetencion = New Global.System.Data.DataColumn("CodigoRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoRetencion)
            Me.columnCodigoCondiciones = New Global.System.Data.DataColumn("CodigoCondiciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCondiciones)
            Me.columnFormaDePago = New Global.System.Data.DataColumn("FormaDePago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaDePago)
            Me.columnNumeroPlazos = New Global.System.Data.DataColumn("NumeroPlazos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroPlazos)
            Me.columnDiasPrimerPlazo = New Global.System.Data.DataColumn("DiasPrimerPlazo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasPrimerPlazo)
            Me.columnDiasEntrePlazos = New Global.System.Data.DataColumn("DiasEntrePlazos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasEntrePlazos)
            Me.columnDiasFijo1 = New Global.System.Data.DataColumn("DiasFijo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasFijo1)
            Me.columnDiasFijo2 = New Global.System.Data.DataColumn("DiasFijo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasFijo2)
            Me.columnCodigoBanco = New Global.System.Data.DataColumn("CodigoBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBanco)
            Me.columnCodigoAgencia = New Global.System.Data.DataColumn("CodigoAgencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAgencia)
            Me.columnDC = New Global.System.Data.DataColumn("DC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDC)
            Me.columnCCC = New Global.System.Data.DataColumn("CCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCC)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnReferenciaMandato = New Global.System.Data.DataColumn("ReferenciaMandato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaMandato)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPlanContableRow() As PlanContableRow
            Return CType(Me.NewRow,PlanContableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlanContableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlanContableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PlanContableRowChangedEvent) Is Nothing) Then
                RaiseEvent PlanContableRowChanged(Me, New PlanContableRowChangeEvent(CType(e.Row,PlanContableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PlanContableRowChangingEvent) Is Nothing) Then
                RaiseEvent PlanContableRowChanging(Me, New PlanContableRowChangeEvent(CType(e.Row,PlanContableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PlanContableRowDeletedEvent) Is Nothing) Then
                RaiseEvent PlanContableRowDeleted(Me, New PlanContableRowChangeEvent(CType(e.Row,PlanContableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PlanContableRowDeletingEvent) Is Nothing) Then
                RaiseEvent PlanContableRowDeleting(Me, New PlanContableRowChangeEvent(CType(e.Row,PlanContableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePlanContableRow(ByVal row As PlanContableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsTraspasoSage200 = New DsTraspasoSage200()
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
            attribute2.FixedValue = "PlanContableDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DtDiarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDiarioRow)
        
        Private columnCodigoEmpresa As Global.System.Data.DataColumn
        
        Private columnAsiento As Global.System.Data.DataColumn
        
        Private columnFechaAsiento As Global.System.Data.DataColumn
        
        Private columnFechaOperacion As Global.System.Data.DataColumn
        
        Private columnFechaExpedicion As Global.System.Data.DataColumn
        
        Private columnCargoAbono As Global.System.Data.DataColumn
        
        Private columnCodigoCuenta As Global.System.Data.DataColumn
        
        Private columnContrapartida As Global.System.Data.DataColumn
        
        Private columnCodigoCanal As Global.System.Data.DataColumn
        
        Private columnIdDelegacion As Global.System.Data.DataColumn
        
        Private columnCodigoProyecto As Global.System.Data.DataColumn
        
        Private columnCodigoDepartamento As Global.System.Data.DataColumn
        
        Private columnCodigoSeccion As Global.System.Data.DataColumn
        
        Private columnComentario As Global.System.Data.DataColumn
        
        Private columnImporteAsiento As Global.System.Data.DataColumn
        
        Private columnTipoFactura As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFactura As Global.System.Data.DataColumn
        
        Private columnSufacturaNo As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnDocumentoConta As Global.System.Data.DataColumn
        
        Private columnDescripcion1 As Global.System.Data.DataColumn
        
        Private columnComentarioSII As Global.System.Data.DataColumn
        
        Private columnClaveOperacionFactura As Global.System.Data.DataColumn
        
        Private columnCodigoTerritorio As Global.System.Data.DataColumn
        
        Private columnCodigoTransaccion1 As Global.System.Data.DataColumn
        
        Private columnCodigoIva1 As Global.System.Data.DataColumn
        
        Private columnBaseIva1 As Global.System.Data.DataColumn
        
        Private columnPorIVA1 As Global.System.Data.DataColumn
        
        Private columnCuotaiva1 As Global.System.Data.DataColumn
        
        Private columnPorRecargoEquivalencia1 As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia1 As Global.System.Data.DataColumn
        
        Private columnCodigoRetencion As Global.System.Data.DataColumn
        
        Private columnBaseRetencion As Global.System.Data.DataColumn
        
        Private columnPorRetencion As Global.System.Data.DataColumn
        
        Private columnImporteRetencion As Global.System.Data.DataColumn
        
        Private columnCodigoTransaccion2 As Global.System.Data.DataColumn
        
        Private columnCodigoIva2 As Global.System.Data.DataColumn
        
        Private columnBaseIva2 As Global.System.Data.DataColumn
        
        Private columnPorIVA2 As Global.System.Data.DataColumn
        
        Private columnCuotaIVA2 As Global.System.Data.DataColumn
        
        Private columnPorRecargoEquivalencia2 As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia2 As Global.System.Data.DataColumn
        
        Private columnCodigoTransaccion3 As Global.System.Data.DataColumn
        
        Private columnCodigoIva3 As Global.System.Data.DataColumn
        
        Private columnBaseIva3 As Global.System.Data.DataColumn
        
        Private columnPorIVA3 As Global.System.Data.DataColumn
        
        Private columnCuotaIva3 As Global.System.Data.DataColumn
        
        Private columnPorRecargoEquivalencia3 As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia3 As Global.System.Data.DataColumn
        
        Private columnCodigoTransaccion4 As Global.System.Data.DataColumn
        
        Private columnCodigoIva4 As Global.System.Data.DataColumn
        
        Private columnBaseIva4 As Global.System.Data.DataColumn
        
        Private columnPorIVA4 As Global.System.Data.DataColumn
        
        Private columnCuotaIVa4 As Global.System.Data.DataColumn
        
        Private columnPorRecargoEquivalencia4 As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia4 As Global.System.Data.DataColumn
        
        Private columnCodigoTransaccion5 As Global.System.Data.DataColumn
        
        Private columnCodigoIva5 As Global.System.Data.DataColumn
        
        Private columnBaseIva5 As Global.System.Data.DataColumn
        
        Private columnPorIVA5 As Global.System.Data.DataColumn
        
        Private columnCuotaIva5 As Global.System.Data.DataColumn
        
        Private columnPorRecargoEquivalencia5 As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia5 As Global.System.Data.DataColumn
        
        Private columnClaseAbonoRectificativas As Global.System.Data.DataColumn
        
        Private columnTipoRectificativa As Global.System.Data.DataColumn
        
        Private columnEjercicioFacturaOriginal As Global.System.Data.DataColumn
        
        Private columnSerieFacturaOriginal As Global.System.Data.DataColumn
        
        Private columnNumeroFacturaOriginal As Global.System.Data.DataColumn
        
        Private columnFechaFacturaOriginal As Global.System.Data.DataColumn
        
        Private columnBaseImponibleOriginal As Global.System.Data.DataColumn
        
        Private columnCuotaIvaOriginal As Global.System.Data.DataColumn
        
        Private columnLibreA1 As Global.System.Data.DataColumn
        
        Private columnLibreA2 As Global.System.Data.DataColumn
        
        Private columnTipoCarteraIME As Global.System.Data.DataColumn
        
        Private columnImporteVto1 As Global.System.Data.DataColumn
        
        Private columnFechaVto1 As Global.System.Data.DataColumn
        
        Private columnImporteVto2 As Global.System.Data.DataColumn
        
        Private columnFechaVto2 As Global.System.Data.DataColumn
        
        Private columnImporteVto3 As Global.System.Data.DataColumn
        
        Private columnFechaVto3 As Global.System.Data.DataColumn
        
        Private columnImporteVto4 As Global.System.Data.DataColumn
        
        Private columnFechaVto4 As Global.System.Data.DataColumn
        
        Private columnSiglaNacion As Global.System.Data.DataColumn
        
        Private columnCifDni As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnNumeroFacturaInicial As Global.System.Data.DataColumn
        
        Private columnNumeroFacturaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtDiario"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
