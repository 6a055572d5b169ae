Partial Public Class DsParametrosHandyTPV
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GruposTrabajoDataTable
        Inherits Global.System.Data.TypedTableBase(Of GruposTrabajoRow)
        
        Private columnCodGrupoTrabajo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnNum_Plantilla As Global.System.Data.DataColumn
        
        Private columnNum_Perfil_DepArt As Global.System.Data.DataColumn
        
        Private columnUsarSerieDeBarra As Global.System.Data.DataColumn
        
        Private columnImpresora_Documento As Global.System.Data.DataColumn
        
        Private columnDiseno_Documento As Global.System.Data.DataColumn
        
        Private columnImpresora_Comprobante As Global.System.Data.DataColumn
        
        Private columnDiseno_Comprobante As Global.System.Data.DataColumn
        
        Private columnSalon1 As Global.System.Data.DataColumn
        
        Private columnSalon2 As Global.System.Data.DataColumn
        
        Private columnSalon3 As Global.System.Data.DataColumn
        
        Private columnSalon4 As Global.System.Data.DataColumn
        
        Private columnSalon5 As Global.System.Data.DataColumn
        
        Private columnPeticion_Comensales As Global.System.Data.DataColumn
        
        Private columnAplicar_Hora_Feliz As Global.System.Data.DataColumn
        
        Private columnEdicion_Aut_Menu As Global.System.Data.DataColumn
        
        Private columnEdicion_Aut_FastFood As Global.System.Data.DataColumn
        
        Private columnPeticion_Cambio As Global.System.Data.DataColumn
        
        Private columnModo_Nombres_Largos As Global.System.Data.DataColumn
        
        Private columnVisualizar_Nivel_Comandas As Global.System.Data.DataColumn
        
        Private columnTipo_Visualizacion_Comanda As Global.System.Data.DataColumn
        
        Private columnTipo_PagoDirecto As Global.System.Data.DataColumn
        
        Private columnNo_Permitir_Cambio_Empleado_Por_Operacion As Global.System.Data.DataColumn
        
        Private columnObligatorio_EntrarComensales As Global.System.Data.DataColumn
        
        Private columnUtilizar_FormasDePago_DelTpv As Global.System.Data.DataColumn
        
        Private columnPermitir_Cobrar As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GruposTrabajoRowChanged As GruposTrabajoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GruposTrabajoRowDeleting As GruposTrabajoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GruposTrabajoRowDeleted As GruposTrabajoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddGruposTrabajoRow(ByVal row As GruposTrabajoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddGruposTrabajoRow( _
                    ByVal CodGrupoTrabajo As Short,  _
                    ByVal Descripcion As String,  _
                    ByVal Num_Plantilla As Decimal,  _
                    ByVal Num_Perfil_DepArt As Decimal,  _
                    ByVal UsarSerieDeBarra As Boolean,  _
                    ByVal Impresora_Documento As Decimal,  _
                    ByVal Diseno_Documento As String,  _
                    ByVal Impresora_Comprobante As Decimal,  _
                    ByVal Diseno_Comprobante As String,  _
                    ByVal Salon1 As Decimal,  _
                    ByVal Salon2 As Decimal,  _
                    ByVal Salon3 As Decimal,  _
                    ByVal Salon4 As Decimal,  _
                    ByVal Salon5 As Decimal,  _
                    ByVal Peticion_Comensales As Boolean,  _
                    ByVal Aplicar_Hora_Feliz As Boolean,  _
                    ByVal Edicion_Aut_Menu As Boolean,  _
                    ByVal Edicion_Aut_FastFood As Boolean,  _
                    ByVal Peticion_Cambio As Boolean,  _
                    ByVal Modo_Nombres_Largos As Boolean,  _
                    ByVal Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal Tipo_Visualizacion_Comanda As Short,  _
                    ByVal Tipo_PagoDirecto As Integer,  _
                    ByVal No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal Obligatorio_EntrarComensales As Boolean,  _
                    ByVal Utilizar_FormasDePago_DelTpv As Boolean,  _
                    ByVal Permitir_Cobrar As Boolean) As GruposTrabajoRow
            Dim rowGruposTrabajoRow As GruposTrabajoRow = CType(Me.NewRow,GruposTrabajoRow)
            Dim columnValuesArray() As Object = New Object() {CodGrupoTrabajo, Descripcion, Num_Plantilla, Num_Perfil_DepArt, UsarSerieDeBarra, Impresora_Documento, Diseno_Documento, Impresora_Comprobante, Diseno_Comprobante, Salon1, Salon2, Salon3, Salon4, Salon5, Peticion_Comensales, Aplicar_Hora_Feliz, Edicion_Aut_Menu, Edicion_Aut_FastFood, Peticion_Cambio, Modo_Nombres_Largos, Visualizar_Nivel_Comandas, Tipo_Visualizacion_Comanda, Tipo_PagoDirecto, No_Permitir_Cambio_Empleado_Por_Operacion, Obligatorio_EntrarComensales, Utilizar_FormasDePago_DelTpv, Permitir_Cobrar}
            rowGruposTrabajoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGruposTrabajoRow)
            Return rowGruposTrabajoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodGrupoTrabajo(ByVal CodGrupoTrabajo As Short) As GruposTrabajoRow
            Return CType(Me.Rows.Find(New Object() {CodGrupoTrabajo}),GruposTrabajoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GruposTrabajoDataTable = CType(MyBase.Clone,GruposTrabajoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GruposTrabajoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodGrupoTrabajo = MyBase.Columns("CodGrupoTrabajo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNum_Plantilla = MyBase.Columns("Num_Plantilla")
            Me.columnNum_Perfil_DepArt = MyBase.Columns("Num_Perfil_DepArt")
            Me.columnUsarSerieDeBarra = MyBase.Columns("UsarSerieDeBarra")
            Me.columnImpresora_Documento = MyBase.Columns("Impresora_Documento")
            Me.columnDiseno_Documento = MyBase.Columns("Diseno_Documento")
            Me.columnImpresora_Comprobante = MyBase.Columns("Impresora_Comprobante")
            Me.columnDiseno_Comprobante = MyBase.Columns("Diseno_Comprobante")
            Me.columnSalon1 = MyBase.Columns("Salon1")
            Me.columnSalon2 = MyBase.Columns("Salon2")
            Me.columnSalon3 = MyBase.Columns("Salon3")
            Me.columnSalon4 = MyBase.Columns("Salon4")
            Me.columnSalon5 = MyBase.Columns("Salon5")
            Me.columnPeticion_Comensales = MyBase.Columns("Peticion_Comensales")
            Me.columnAplicar_Hora_Feliz = MyBase.Columns("Aplicar_Hora_Feliz")
            Me.columnEdicion_Aut_Menu = MyBase.Columns("Edicion_Aut_Menu")
            Me.columnEdicion_Aut_FastFood = MyBase.Columns("Edicion_Aut_FastFood")
            Me.columnPeticion_Cambio = MyBase.Columns("Peticion_Cambio")
            Me.columnModo_Nombres_Largos = MyBase.Columns("Modo_Nombres_Largos")
            Me.columnVisualizar_Nivel_Comandas = MyBase.Columns("Visualizar_Nivel_Comandas")
            Me.columnTipo_Visualizacion_Comanda = MyBase.Columns("Tipo_Visualizacion_Comanda")
            Me.columnTipo_PagoDirecto = MyBase.Columns("Tipo_PagoDirecto")
            Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion = MyBase.Columns("No_Permitir_Cambio_Empleado_Por_Operacion")
            Me.columnObligatorio_EntrarComensales = MyBase.Columns("Obligatorio_EntrarComensales")
            Me.columnUtilizar_FormasDePago_DelTpv = MyBase.Columns("Utilizar_FormasDePago_DelTpv")
            Me.columnPermitir_Cobrar = MyBase.Columns("Permitir_Cobrar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodGrupoTrabajo = New Global.System.Data.DataColumn("CodGrupoTrabajo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupoTrabajo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNum_Plantilla = New Global.System.Data.DataColumn("Num_Plantilla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Plantilla)
            Me.columnNum_Perfil_DepArt = New Global.System.Data.DataColumn("Num_Perfil_DepArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Perfil_DepArt)
            Me.columnUsarSerieDeBarra = New Global.System.Data.DataColumn("UsarSerieDeBarra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsarSerieDeBarra)
            Me.columnImpresora_Documento = New Global.System.Data.DataColumn("Impresora_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Documento)
            Me.columnDiseno_Documento = New Global.System.Data.DataColumn("Diseno_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Documento)
            Me.columnImpresora_Comprobante = New Global.System.Data.DataColumn("Impresora_Comprobante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Comprobante)
            Me.columnDiseno_Comprobante = New Global.System.Data.DataColumn("Diseno_Comprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Comprobante)
            Me.columnSalon1 = New Global.System.Data.DataColumn("Salon1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon1)
            Me.columnSalon2 = New Global.System.Data.DataColumn("Salon2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon2)
            Me.columnSalon3 = New Global.System.Data.DataColumn("Salon3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon3)
            Me.columnSalon4 = New Global.System.Data.DataColumn("Salon4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon4)
            Me.columnSalon5 = New Global.System.Data.DataColumn("Salon5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon5)
            Me.columnPeticion_Comensales = New Global.System.Data.DataColumn("Peticion_Comensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeticion_Comensales)
            Me.columnAplicar_Hora_Feliz = New Global.System.Data.DataColumn("Aplicar_Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Hora_Feliz)
            Me.columnEdicion_Aut_Menu = New Global.System.Data.DataColumn("Edicion_Aut_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdicion_Aut_Menu)
            Me.columnEdicion_Aut_FastFood = New Global.System.Data.DataColumn("Edicion_Aut_FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdicion_Aut_FastFood)
            Me.columnPeticion_Cambio = New Global.System.Data.DataColumn("Peticion_Cambio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeticion_Cambio)
            Me.columnModo_Nombres_Largos = New Global.System.Data.DataColumn("Modo_Nombres_Largos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModo_Nombres_Largos)
            Me.columnVisualizar_Nivel_Comandas = New Global.System.Data.DataColumn("Visualizar_Nivel_Comandas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizar_Nivel_Comandas)
            Me.columnTipo_Visualizacion_Comanda = New Global.System.Data.DataColumn("Tipo_Visualizacion_Comanda", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Visualizacion_Comanda)
            Me.columnTipo_PagoDirecto = New Global.System.Data.DataColumn("Tipo_PagoDirecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_PagoDirecto)
            Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion = New Global.System.Data.DataColumn("No_Permitir_Cambio_Empleado_Por_Operacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion)
            Me.columnObligatorio_EntrarComensales = New Global.System.Data.DataColumn("Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatorio_EntrarComensales)
            Me.columnUtilizar_FormasDePago_DelTpv = New Global.System.Data.DataColumn("Utilizar_FormasDePago_DelTpv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilizar_FormasDePago_DelTpv)
            Me.columnPermitir_Cobrar = New Global.System.Data.DataColumn("Permitir_Cobrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitir_Cobrar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodGrupoTrabajo}, true))
            Me.columnCodGrupoTrabajo.AllowDBNull = false
            Me.columnCodGrupoTrabajo.Unique = true
            Me.columnCodGrupoTrabajo.Caption = "G1_Grupo_Activo"
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.DefaultValue = CType("",String)
            Me.columnNum_Plantilla.AllowDBNull = false
            Me.columnNum_Plantilla.Caption = "G1_Num_Plantilla"
            Me.columnNum_Perfil_DepArt.AllowDBNull = false
            Me.columnNum_Perfil_DepArt.Caption = "G1_Num_Perfil_DepArt"
            Me.columnUsarSerieDeBarra.AllowDBNull = false
            Me.columnUsarSerieDeBarra.Caption = "G1_Ticket_Barra"
            Me.columnImpresora_Documento.AllowDBNull = false
            Me.columnImpresora_Documento.Caption = "G1_Impresora_TicBarra"
            Me.columnDiseno_Documento.AllowDBNull = false
            Me.columnDiseno_Documento.Caption = "G1_Diseno_TicBarra"
            Me.columnDiseno_Documento.MaxLength = 20
            Me.columnImpresora_Comprobante.AllowDBNull = false
            Me.columnImpresora_Comprobante.Caption = "G1_Impresora_Comprobante_TicBarra"
            Me.columnDiseno_Comprobante.AllowDBNull = false
            Me.columnDiseno_Comprobante.Caption = "G1_Diseno_Comprobante_TicBarra"
            Me.columnDiseno_Comprobante.MaxLength = 20
            Me.columnSalon1.AllowDBNull = false
            Me.columnSalon1.Caption = "G1_Salon1"
            Me.columnSalon2.AllowDBNull = false
            Me.columnSalon2.Caption = "G1_Salon2"
            Me.columnSalon3.AllowDBNull = false
            Me.columnSalon3.Caption = "G1_Salon3"
            Me.columnSalon4.AllowDBNull = false
            Me.columnSalon4.Caption = "G1_Salon4"
            Me.columnSalon5.AllowDBNull = false
            Me.columnSalon5.Caption = "G1_Salon5"
            Me.columnPeticion_Comensales.AllowDBNull = false
            Me.columnPeticion_Comensales.Caption = "G1_Peticion_Comensales"
            Me.columnAplicar_Hora_Feliz.AllowDBNull = false
            Me.columnAplicar_Hora_Feliz.Caption = "G1_Aplicar_Hora_Feliz"
            Me.columnEdicion_Aut_Menu.AllowDBNull = false
            Me.columnEdicion_Aut_Menu.Caption = "G1_Edicion_Aut_Menu"
            Me.columnEdicion_Aut_FastFood.AllowDBNull = false
            Me.columnEdicion_Aut_FastFood.Caption = "G1_Edicion_Aut_FastFood"
            Me.columnPeticion_Cambio.AllowDBNull = false
            Me.columnPeticion_Cambio.Caption = "G1_Peticion_Cambio"
            Me.columnModo_Nombres_Largos.AllowDBNull = false
            Me.columnVisualizar_Nivel_Comandas.AllowDBNull = false
            Me.columnTipo_Visualizacion_Comanda.AllowDBNull = false
            Me.columnTipo_Visualizacion_Comanda.DefaultValue = CType(0,Short)
            Me.columnTipo_PagoDirecto.AllowDBNull = false
            Me.columnTipo_PagoDirecto.DefaultValue = CType(0,Integer)
            Me.columnObligatorio_EntrarComensales.AllowDBNull = false
            Me.columnObligatorio_EntrarComensales.Caption = "G1_Obligatorio_EntrarComensales"
            Me.columnUtilizar_FormasDePago_DelTpv.AllowDBNull = false
            Me.columnUtilizar_FormasDePago_DelTpv.DefaultValue = CType(true,Boolean)
            Me.columnPermitir_Cobrar.AllowDBNull = false
            Me.columnPermitir_Cobrar.DefaultValue = CType(true,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewGruposTrabajoRow() As GruposTrabajoRow
            Return CType(Me.NewRow,GruposTrabajoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GruposTrabajoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GruposTrabajoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GruposTrabajoRowChangedEvent) Is Nothing) Then
                RaiseEvent GruposTrabajoRowChanged(Me, New GruposTrabajoRowChangeEvent(CType(e.Row,GruposTrabajoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GruposTrabajoRowChangingEvent) Is Nothing) Then
                RaiseEvent GruposTrabajoRowChanging(Me, New GruposTrabajoRowChangeEvent(CType(e.Row,GruposTrabajoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GruposTrabajoRowDeletedEvent) Is Nothing) Then
                RaiseEvent GruposTrabajoRowDeleted(Me, New GruposTrabajoRowChangeEvent(CType(e.Row,GruposTrabajoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GruposTrabajoRowDeletingEvent) Is Nothing) Then
                RaiseEvent GruposTrabajoRowDeleting(Me, New GruposTrabajoRowChangeEvent(CType(e.Row,GruposTrabajoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveGruposTrabajoRow(ByVal row As GruposTrabajoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsParametrosHandyTPV = New DsParametrosHandyTPV()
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
            attribute2.FixedValue = "GruposTrabajoDataTable"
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
    Partial Public Class ListaConUnidadesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListaConUnidadesRow)
        
        Private columnidLinea As Global.System.Data.DataColumn
        
        Private columnCodPLU As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnCierreAutomático As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListaConUnidades"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
