Option Strict Off
Option Explicit On

Partial Public Class DsRemesasSEPA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Remesas_SubLineas_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_SubLineas_SEPARow)
        
        Private columnNum_Remesa As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnSubLinea As Global.System.Data.DataColumn
        
        Private columnNum_Serie As Global.System.Data.DataColumn
        
        Private columnNum_Factura As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnNum_Recibo As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnFecha_Vto As Global.System.Data.DataColumn
        
        Private columnEstado_Recibo As Global.System.Data.DataColumn
        
        Private columnCta_IBAN As Global.System.Data.DataColumn
        
        Private columnCta_Cliente As Global.System.Data.DataColumn
        
        Private columnCta_IBAN_Anterior As Global.System.Data.DataColumn
        
        Private columnCta_Cliente_Anterior As Global.System.Data.DataColumn
        
        Private columnNotificar_Cambio_Cta As Global.System.Data.DataColumn
        
        Private columnNombre_Banco As Global.System.Data.DataColumn
        
        Private columnBIC As Global.System.Data.DataColumn
        
        Private columnNotificar_Cambio_Banco As Global.System.Data.DataColumn
        
        Private columnRef_Mandato As Global.System.Data.DataColumn
        
        Private columnFecha_Mandato As Global.System.Data.DataColumn
        
        Private columnNotificar_Cambio_Mandato As Global.System.Data.DataColumn
        
        Private columnCodigo_Pais As Global.System.Data.DataColumn
        
        Private columnConcepto_Recibo As Global.System.Data.DataColumn
        
        Private columnDireccion_Cliente As Global.System.Data.DataColumn
        
        Private columnCP_Cliente As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnApunte_Manual As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Remesas_SubLineas_SEPARow
            Get
                Return CType(Me.Rows(index),Remesas_SubLineas_SEPARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_SubLineas_SEPARowChanging As Remesas_SubLineas_SEPARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_SubLineas_SEPARowChanged As Remesas_SubLineas_SEPARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_SubLineas_SEPARowDeleting As Remesas_SubLineas_SEPARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Remesas_SubLineas_SEPARowDeleted As Remesas_SubLineas_SEPARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRemesas_SubLineas_SEPARow(ByVal row As Remesas_SubLineas_SEPARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRemesas_SubLineas_SEPARow( _
                    ByVal Num_Remesa As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal SubLinea As Decimal,  _
                    ByVal Num_Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Num_Recibo As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Importe As Decimal,  _
                    ByVal Fecha_Vto As Date,  _
                    ByVal Estado_Recibo As Decimal,  _
                    ByVal Cta_IBAN As String,  _
                    ByVal Cta_Cliente As String,  _
                    ByVal Cta_IBAN_Anterior As String,  _
                    ByVal Cta_Cliente_Anterior As String,  _
                    ByVal Notificar_Cambio_Cta As Boolean,  _
                    ByVal Nombre_Banco As String,  _
                    ByVal BIC As String,  _
                    ByVal Notificar_Cambio_Banco As Boolean,  _
                    ByVal Ref_Mandato As String,  _
                    ByVal Fecha_Mandato As Date,  _
                    ByVal Notificar_Cambio_Mandato As Boolean,  _
                    ByVal Codigo_Pais As String,  _
                    ByVal Concepto_Recibo As String,  _
                    ByVal Direccion_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Apunte_Manual As Boolean,  _
                    ByVal Terminal As Decimal) As Remesas_SubLineas_SEPARow
            Dim rowRemesas_SubLineas_SEPARow As Remesas_SubLineas_SEPARow = CType(Me.NewRow,Remesas_SubLineas_SEPARow)
            Dim columnValuesArray() As Object = New Object() {Num_Remesa, Linea, SubLinea, Num_Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Estado_Recibo, Cta_IBAN, Cta_Cliente, Cta_IBAN_Anterior, Cta_Cliente_Anterior, Notificar_Cambio_Cta, Nombre_Banco, BIC, Notificar_Cambio_Banco, Ref_Mandato, Fecha_Mandato, Notificar_Cambio_Mandato, Codigo_Pais, Concepto_Recibo, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, Apunte_Manual, Terminal}
            rowRemesas_SubLineas_SEPARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRemesas_SubLineas_SEPARow)
            Return rowRemesas_SubLineas_SEPARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByNum_RemesaLineaSubLinea(ByVal Num_Remesa As Decimal, ByVal Linea As Decimal, ByVal SubLinea As Decimal) As Remesas_SubLineas_SEPARow
            Return CType(Me.Rows.Find(New Object() {Num_Remesa, Linea, SubLinea}),Remesas_SubLineas_SEPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Remesas_SubLineas_SEPADataTable = CType(MyBase.Clone,Remesas_SubLineas_SEPADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Remesas_SubLineas_SEPADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum_Remesa = MyBase.Columns("Num_Remesa")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnNum_Serie = MyBase.Columns("Num_Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnNum_Recibo = MyBase.Columns("Num_Recibo")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnFecha_Vto = MyBase.Columns("Fecha_Vto")
            Me.columnEstado_Recibo = MyBase.Columns("Estado_Recibo")
            Me.columnCta_IBAN = MyBase.Columns("Cta_IBAN")
            Me.columnCta_Cliente = MyBase.Columns("Cta_Cliente")
            Me.columnCta_IBAN_Anterior = MyBase.Columns("Cta_IBAN_Anterior")
            Me.columnCta_Cliente_Anterior = MyBase.Columns("Cta_Cliente_Anterior")
            Me.columnNotificar_Cambio_Cta = MyBase.Columns("Notificar_Cambio_Cta")
            Me.columnNombre_Banco = MyBase.Columns("Nombre_Banco")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnNotificar_Cambio_Banco = MyBase.Columns("Notificar_Cambio_Banco")
            Me.columnRef_Mandato = MyBase.Columns("Ref_Mandato")
            Me.columnFecha_Mandato = MyBase.Columns("Fecha_Mandato")
            Me.columnNotificar_Cambio_Mandato = MyBase.Columns("Notificar_Cambio_Mandato")
            Me.columnCodigo_Pais = MyBase.Columns("Codigo_Pais")
            Me.columnConcepto_Recibo = MyBase.Columns("Concepto_Recibo")
            Me.columnDireccion_Cliente = MyBase.Columns("Direccion_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnApunte_Manual = MyBase.Columns("Apunte_Manual")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNum_Remesa = New Global.System.Data.DataColumn("Num_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Remesa)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnNum_Serie = New Global.System.Data.DataColumn("Num_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnNum_Recibo = New Global.System.Data.DataColumn("Num_Recibo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Recibo)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnFecha_Vto = New Global.System.Data.DataColumn("Fecha_Vto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto)
            Me.columnEstado_Recibo = New Global.System.Data.DataColumn("Estado_Recibo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_Recibo)
            Me.columnCta_IBAN = New Global.System.Data.DataColumn("Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_IBAN)
            Me.columnCta_Cliente = New Global.System.Data.DataColumn("Cta_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Cliente)
            Me.columnCta_IBAN_Anterior = New Global.System.Data.DataColumn("Cta_IBAN_Anterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_IBAN_Anterior)
            Me.columnCta_Cliente_Anterior = New Global.System.Data.DataColumn("Cta_Cliente_Anterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Cliente_Anterior)
            Me.columnNotificar_Cambio_Cta = New Global.System.Data.DataColumn("Notificar_Cambio_Cta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificar_Cambio_Cta)
            Me.columnNombre_Banco = New Global.System.Data.DataColumn("Nombre_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Banco)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnNotificar_Cambio_Banco = New Global.System.Data.DataColumn("Notificar_Cambio_Banco", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificar_Cambio_Banco)
            Me.columnRef_Mandato = New Global.System.Data.DataColumn("Ref_Mandato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_Mandato)
            Me.columnFecha_Mandato = New Global.System.Data.DataColumn("Fecha_Mandato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Mandato)
            Me.columnNotificar_Cambio_Mandato = New Global.System.Data.DataColumn("Notificar_Cambio_Mandato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificar_Cambio_Mandato)
            Me.columnCodigo_Pais = New Global.System.Data.DataColumn("Codigo_Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pais)
            Me.columnConcepto_Recibo = New Global.System.Data.DataColumn("Concepto_Recibo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto_Recibo)
            Me.columnDireccion_Cliente = New Global.System.Data.DataColumn("Direccion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnApunte_Manual = New Global.System.Data.DataColumn("Apunte_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApunte_Manual)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Remesa, Me.columnLinea, Me.columnSubLinea}, true))
            Me.columnNum_Remesa.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnSubLinea.AllowDBNull = false
            Me.columnNum_Serie.AllowDBNull = false
            Me.columnNum_Serie.MaxLength = 6
            Me.columnNum_Factura.AllowDBNull = false
            Me.columnFecha_Factura.AllowDBNull = false
            Me.columnNum_Recibo.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnImporte.AllowDBNull = false
            Me.columnFecha_Vto.AllowDBNull = false
            Me.columnEstado_Recibo.AllowDBNull = false
            Me.columnCta_IBAN.AllowDBNull = false
            Me.columnCta_IBAN.MaxLength = 4
            Me.columnCta_Cliente.AllowDBNull = false
            Me.columnCta_Cliente.MaxLength = 20
            Me.columnCta_IBAN_Anterior.AllowDBNull = false
            Me.columnCta_IBAN_Anterior.MaxLength = 4
            Me.columnCta_Cliente_Anterior.AllowDBNull = false
            Me.columnCta_Cliente_Anterior.MaxLength = 20
            Me.columnNotificar_Cambio_Cta.AllowDBNull = false
            Me.columnNombre_Banco.AllowDBNull = false
            Me.columnNombre_Banco.MaxLength = 40
            Me.columnBIC.AllowDBNull = false
            Me.columnBIC.MaxLength = 11
            Me.columnNotificar_Cambio_Banco.AllowDBNull = false
            Me.columnRef_Mandato.AllowDBNull = false
            Me.columnRef_Mandato.MaxLength = 35
            Me.columnFecha_Mandato.AllowDBNull = false
            Me.columnNotificar_Cambio_Mandato.AllowDBNull = false
            Me.columnCodigo_Pais.AllowDBNull = false
            Me.columnCodigo_Pais.MaxLength = 2
            Me.columnConcepto_Recibo.AllowDBNull = false
            Me.columnConcepto_Recibo.MaxLength = 140
            Me.columnDireccion_Cliente.AllowDBNull = false
            Me.columnDireccion_Cliente.MaxLength = 40
            Me.columnCP_Cliente.AllowDBNull = false
            Me.columnCP_Cliente.MaxLength = 10
            Me.columnPoblacion_Cliente.AllowDBNull = false
            Me.columnPoblacion_Cliente.MaxLength = 35
            Me.columnApunte_Manual.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRemesas_SubLineas_SEPARow() As Remesas_SubLineas_SEPARow
            Return CType(Me.NewRow,Remesas_SubLineas_SEPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Remesas_SubLineas_SEPARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Remesas_SubLineas_SEPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Remesas_SubLineas_SEPARowChanged(Me, New Remesas_SubLineas_SEPARowChangeEvent(CType(e.Row,Remesas_SubLineas_SEPARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Remesas_SubLineas_SEPARowChanging(Me, New Remesas_SubLineas_SEPARowChangeEvent(CType(e.Row,Remesas_SubLineas_SEPARow), e.[Action]))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Remesas_SubLineas_SEPARowDeleted(Me, New Remesas_SubLineas_SEPARowChangeEvent(CType(e.Row,Remesas_SubLineas_SEPARow), e.[Action]))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Remesas_SubLineas_SEPARowDeleting(Me, New Remesas_SubLineas_SEPARowChangeEvent(CType(e.Row,Remesas_SubLineas_SEPARow), e.[Action]))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRemesas_SubLineas_SEPARow(ByVal row As Remesas_SubLineas_SEPARow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
