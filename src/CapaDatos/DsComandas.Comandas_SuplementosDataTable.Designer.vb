Option Strict Off
Option Explicit On

Partial Public Class DsComandas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Comandas_SuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_SuplementosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Uds_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Proporcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PLU_Descontar_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Imp_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aux
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Uds_Impre_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Impre_Cocina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Suplemento_De_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento_De_Menu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Puntos_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Regalo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tipo_VipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Vip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GUID_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Item
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Es_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Proporcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Comprobante_EmitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobante_Emitido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Linea_AparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Aparcada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_SuplementosRow
            Get
                Return CType(Me.Rows(index),Comandas_SuplementosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Comandas_SuplementosRowChanging As Comandas_SuplementosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Comandas_SuplementosRowChanged As Comandas_SuplementosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Comandas_SuplementosRowDeleting As Comandas_SuplementosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Comandas_SuplementosRowDeleted As Comandas_SuplementosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddComandas_SuplementosRow(ByVal row As Comandas_SuplementosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddComandas_SuplementosRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comandas As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Linea_Desglose As Decimal, ByVal Linea As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Total_Linea As Decimal, ByVal Departamento As Decimal, ByVal Departamento_Principal As Decimal, ByVal Descripcion_Modificada As Boolean, ByVal Descripcion_Ticket As String, ByVal Descripcion_Display As String, ByVal Descripcion_Cocina As String, ByVal Codigo_IVA As Decimal, ByVal IVA As Decimal, ByVal Invitacion As Boolean, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Precio_Teorico_Venta As Decimal, ByVal Precio_Sin_Invita As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Numero_Proporcion As Decimal, ByVal Uds_Proporcion As Decimal, ByVal PLU_Descontar_Proporcion As Decimal, ByVal Imp_Aux As String, ByVal Nivel_Impresion As Decimal, ByVal Uds_Impre_Cocina As Decimal, ByVal Suplemento_De_Menu As Boolean, ByVal Puntos_Regalo As Decimal, ByVal Tipo_Vip As Decimal, ByVal GUID_Item() As Byte, ByVal Es_Proporcion As Boolean, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean) As Comandas_SuplementosRow
            Dim rowComandas_SuplementosRow As Comandas_SuplementosRow = CType(Me.NewRow,Comandas_SuplementosRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comandas, Tipo_Desglose, Linea_Desglose, Linea, PLU, Descripcion, Unidades, Precio, Total_Linea, Departamento, Departamento_Principal, Descripcion_Modificada, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Codigo_IVA, IVA, Invitacion, Personal, Regalo, Precio_Teorico_Venta, Precio_Sin_Invita, PMC, UPC, Numero_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Imp_Aux, Nivel_Impresion, Uds_Impre_Cocina, Suplemento_De_Menu, Puntos_Regalo, Tipo_Vip, GUID_Item, Es_Proporcion, Comprobante_Emitido, Linea_Aparcada}
            rowComandas_SuplementosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_SuplementosRow)
            Return rowComandas_SuplementosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea_ComandasTipo_DesgloseLinea_DesgloseLinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comandas As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Linea_Desglose As Decimal, ByVal Linea As Decimal) As Comandas_SuplementosRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comandas, Tipo_Desglose, Linea_Desglose, Linea}),Comandas_SuplementosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_SuplementosDataTable = CType(MyBase.Clone,Comandas_SuplementosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_SuplementosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
            Me.columnLinea_Desglose = MyBase.Columns("Linea_Desglose")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDepartamento_Principal = MyBase.Columns("Departamento_Principal")
            Me.columnDescripcion_Modificada = MyBase.Columns("Descripcion_Modificada")
            Me.columnDescripcion_Ticket = MyBase.Columns("Descripcion_Ticket")
            Me.columnDescripcion_Display = MyBase.Columns("Descripcion_Display")
            Me.columnDescripcion_Cocina = MyBase.Columns("Descripcion_Cocina")
            Me.columnCodigo_IVA = MyBase.Columns("Codigo_IVA")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnRegalo = MyBase.Columns("Regalo")
            Me.columnPrecio_Teorico_Venta = MyBase.Columns("Precio_Teorico_Venta")
            Me.columnPrecio_Sin_Invita = MyBase.Columns("Precio_Sin_Invita")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnNumero_Proporcion = MyBase.Columns("Numero_Proporcion")
            Me.columnUds_Proporcion = MyBase.Columns("Uds_Proporcion")
            Me.columnPLU_Descontar_Proporcion = MyBase.Columns("PLU_Descontar_Proporcion")
            Me.columnImp_Aux = MyBase.Columns("Imp_Aux")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnUds_Impre_Cocina = MyBase.Columns("Uds_Impre_Cocina")
            Me.columnSuplemento_De_Menu = MyBase.Columns("Suplemento_De_Menu")
            Me.columnPuntos_Regalo = MyBase.Columns("Puntos_Regalo")
            Me.columnTipo_Vip = MyBase.Columns("Tipo_Vip")
            Me.columnGUID_Item = MyBase.Columns("GUID_Item")
            Me.columnEs_Proporcion = MyBase.Columns("Es_Proporcion")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnLinea_Aparcada = MyBase.Columns("Linea_Aparcada")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
            Me.columnLinea_Desglose = New Global.System.Data.DataColumn("Linea_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Desglose)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDepartamento_Principal = New Global.System.Data.DataColumn("Departamento_Principal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Principal)
            Me.columnDescripcion_Modificada = New Global.System.Data.DataColumn("Descripcion_Modificada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Modificada)
            Me.columnDescripcion_Ticket = New Global.System.Data.DataColumn("Descripcion_Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ticket)
            Me.columnDescripcion_Display = New Global.System.Data.DataColumn("Descripcion_Display", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Display)
            Me.columnDescripcion_Cocina = New Global.System.Data.DataColumn("Descripcion_Cocina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Cocina)
            Me.columnCodigo_IVA = New Global.System.Data.DataColumn("Codigo_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnRegalo = New Global.System.Data.DataColumn("Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegalo)
            Me.columnPrecio_Teorico_Venta = New Global.System.Data.DataColumn("Precio_Teorico_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teorico_Venta)
            Me.columnPrecio_Sin_Invita = New Global.System.Data.DataColumn("Precio_Sin_Invita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Sin_Invita)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnNumero_Proporcion = New Global.System.Data.DataColumn("Numero_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Proporcion)
            Me.columnUds_Proporcion = New Global.System.Data.DataColumn("Uds_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Proporcion)
            Me.columnPLU_Descontar_Proporcion = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion)
            Me.columnImp_Aux = New Global.System.Data.DataColumn("Imp_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aux)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnUds_Impre_Cocina = New Global.System.Data.DataColumn("Uds_Impre_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Impre_Cocina)
            Me.columnSuplemento_De_Menu = New Global.System.Data.DataColumn("Suplemento_De_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento_De_Menu)
            Me.columnPuntos_Regalo = New Global.System.Data.DataColumn("Puntos_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Regalo)
            Me.columnTipo_Vip = New Global.System.Data.DataColumn("Tipo_Vip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Vip)
            Me.columnGUID_Item = New Global.System.Data.DataColumn("GUID_Item", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Item)
            Me.columnEs_Proporcion = New Global.System.Data.DataColumn("Es_Proporcion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Proporcion)
            Me.columnComprobante_Emitido = New Global.System.Data.DataColumn("Comprobante_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobante_Emitido)
            Me.columnLinea_Aparcada = New Global.System.Data.DataColumn("Linea_Aparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Aparcada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea_Comandas, Me.columnTipo_Desglose, Me.columnLinea_Desglose, Me.columnLinea}, true))
            Me.columnTipo.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnLinea_Comandas.AllowDBNull = false
            Me.columnTipo_Desglose.AllowDBNull = false
            Me.columnLinea_Desglose.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnPLU.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnUnidades.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnTotal_Linea.AllowDBNull = false
            Me.columnDepartamento.AllowDBNull = false
            Me.columnDepartamento_Principal.AllowDBNull = false
            Me.columnDescripcion_Modificada.AllowDBNull = false
            Me.columnDescripcion_Ticket.AllowDBNull = false
            Me.columnDescripcion_Ticket.MaxLength = 40
            Me.columnDescripcion_Display.AllowDBNull = false
            Me.columnDescripcion_Display.MaxLength = 40
            Me.columnDescripcion_Cocina.AllowDBNull = false
            Me.columnDescripcion_Cocina.MaxLength = 40
            Me.columnCodigo_IVA.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
            Me.columnInvitacion.AllowDBNull = false
            Me.columnPersonal.AllowDBNull = false
            Me.columnRegalo.AllowDBNull = false
            Me.columnPrecio_Teorico_Venta.AllowDBNull = false
            Me.columnPrecio_Sin_Invita.AllowDBNull = false
            Me.columnPMC.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            Me.columnNumero_Proporcion.AllowDBNull = false
            Me.columnUds_Proporcion.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion.AllowDBNull = false
            Me.columnImp_Aux.AllowDBNull = false
            Me.columnImp_Aux.MaxLength = 25
            Me.columnNivel_Impresion.AllowDBNull = false
            Me.columnUds_Impre_Cocina.AllowDBNull = false
            Me.columnSuplemento_De_Menu.AllowDBNull = false
            Me.columnPuntos_Regalo.AllowDBNull = false
            Me.columnTipo_Vip.AllowDBNull = false
            Me.columnGUID_Item.AllowDBNull = false
            Me.columnEs_Proporcion.AllowDBNull = false
            Me.columnComprobante_Emitido.AllowDBNull = false
            Me.columnLinea_Aparcada.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewComandas_SuplementosRow() As Comandas_SuplementosRow
            Return CType(Me.NewRow,Comandas_SuplementosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_SuplementosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_SuplementosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Comandas_SuplementosRowChangedEvent) Is Nothing) Then
                RaiseEvent Comandas_SuplementosRowChanged(Me, New Comandas_SuplementosRowChangeEvent(CType(e.Row,Comandas_SuplementosRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
