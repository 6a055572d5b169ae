Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocImpresionAuxRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnTerminal_Desc As Global.System.Data.DataColumn
        
        Private columnCliente_Nombre_Comercial As Global.System.Data.DataColumn
        
        Private columnCliente_Provincia As Global.System.Data.DataColumn
        
        Private columnSalon_Desc As Global.System.Data.DataColumn
        
        Private columnComentario_Repeticiones_TicFac As Global.System.Data.DataColumn
        
        Private columnTexto_Emision_Comprobante As Global.System.Data.DataColumn
        
        Private columnTotal_Bases As Global.System.Data.DataColumn
        
        Private columnTotal_IVAS As Global.System.Data.DataColumn
        
        Private columnAgrupacion1 As Global.System.Data.DataColumn
        
        Private columnAgrupacion2 As Global.System.Data.DataColumn
        
        Private columnAgrupacion3 As Global.System.Data.DataColumn
        
        Private columnEmpleado_Cierre_Nombre As Global.System.Data.DataColumn
        
        Private columnRepartidor_Nombre As Global.System.Data.DataColumn
        
        Private columnCliente_SDO_Nota_Ultimo_Pedido1 As Global.System.Data.DataColumn
        
        Private columnCliente_SDO_Nota_Ultimo_Pedido2 As Global.System.Data.DataColumn
        
        Private columnCliente_SDO_Nota_Ultimo_Pedido3 As Global.System.Data.DataColumn
        
        Private columnCliente_SDO_Nota_Ultimo_Pedido4 As Global.System.Data.DataColumn
        
        Private columnZona_SDO_Descripcion As Global.System.Data.DataColumn
        
        Private columnEmpleado_Apertura_Nombre As Global.System.Data.DataColumn
        
        Private columnImporte_Por_Comensal As Global.System.Data.DataColumn
        
        Private columnTerminal_Texto_Consumicion As Global.System.Data.DataColumn
        
        Private columnCliente_Tel_Fijo As Global.System.Data.DataColumn
        
        Private columnCliente_Tel_Movil As Global.System.Data.DataColumn
        
        Private columnCliente_SDO_Tel_Fijo As Global.System.Data.DataColumn
        
        Private columnCliente_SDO_Tel_Movil As Global.System.Data.DataColumn
        
        Private columnBavel_Comentario1 As Global.System.Data.DataColumn
        
        Private columnBavel_Comentario2 As Global.System.Data.DataColumn
        
        Private columnBavel_Comentario3 As Global.System.Data.DataColumn
        
        Private columnCliente_PrefijoIBAN As Global.System.Data.DataColumn
        
        Private columnCliente_CuentaCorriente As Global.System.Data.DataColumn
        
        Private columnCliente_CCC_Mascara As Global.System.Data.DataColumn
        
        Private columnCliente_Nota_Ultimo_Pedido1_SDO As Global.System.Data.DataColumn
        
        Private columnCliente_Nota_Ultimo_Pedido2_SDO As Global.System.Data.DataColumn
        
        Private columnCliente_Nota_Ultimo_Pedido3_SDO As Global.System.Data.DataColumn
        
        Private columnCliente_Nota_Ultimo_Pedido4_SDO As Global.System.Data.DataColumn
        
        Private columnIdWeblink As Global.System.Data.DataColumn
        
        Private columnIdMarketplace As Global.System.Data.DataColumn
        
        Private columnImporte_Agrupacion1 As Global.System.Data.DataColumn
        
        Private columnImporte_Agrupacion2 As Global.System.Data.DataColumn
        
        Private columnImporte_Agrupacion3 As Global.System.Data.DataColumn
        
        Private columnCodBarrasAparcar As Global.System.Data.DataColumn
        
        Private columnImporte_Dto_Lineas As Global.System.Data.DataColumn
        
        Private columnImporte_Dto_Total As Global.System.Data.DataColumn
        
        Private columnComent_Seg_Imp_1 As Global.System.Data.DataColumn
        
        Private columnComent_Seg_Imp_2 As Global.System.Data.DataColumn
        
        Private columnComent_Seg_Imp_3 As Global.System.Data.DataColumn
        
        Private columnComent_Seg_Imp_4 As Global.System.Data.DataColumn
        
        Private columnYoin_Codigo As Global.System.Data.DataColumn
        
        Private columnYoin_Puntos As Global.System.Data.DataColumn
        
        Private columnJWTImpresion As Global.System.Data.DataColumn
        
        Private columnUrlAutofactura As Global.System.Data.DataColumn
        
        Private columnNombre_Fiscal_Largo As Global.System.Data.DataColumn
        
        Private columnUrlReviews As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocImpresionAuxRowChanging As DocImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocImpresionAuxRowChanged As DocImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocImpresionAuxRowDeleting As DocImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocImpresionAuxRowDeleted As DocImpresionAuxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_Agrupacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Agrupacion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_Agrupacion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Agrupacion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodBarrasAparcarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBarrasAparcar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_Dto_LineasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Dto_Lineas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_Dto_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Dto_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Coment_Seg_Imp_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComent_Seg_Imp_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Coment_Seg_Imp_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComent_Seg_Imp_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Coment_Seg_Imp_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComent_Seg_Imp_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Coment_Seg_Imp_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComent_Seg_Imp_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Yoin_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoin_Codigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Yoin_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoin_Puntos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property JWTImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJWTImpresion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UrlAutofacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrlAutofactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UrlReviewsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrlReviews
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
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As DocImpresionAuxRow
            Get
                Return CType(Me.Rows(index),DocImpresionAuxRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDocImpresionAuxRow(ByVal row As DocImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDocImpresionAuxRow( _
                    ByVal Serie As String,  _
                    ByVal Numero As Decimal,  _
                    ByVal Terminal_Desc As String,  _
                    ByVal Cliente_Nombre_Comercial As String,  _
                    ByVal Cliente_Provincia As String,  _
                    ByVal Salon_Desc As String,  _
                    ByVal Comentario_Repeticiones_TicFac As String,  _
                    ByVal Texto_Emision_Comprobante As String,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_IVAS As Decimal,  _
                    ByVal Agrupacion1 As String,  _
                    ByVal Agrupacion2 As String,  _
                    ByVal Agrupacion3 As String,  _
                    ByVal Empleado_Cierre_Nombre As String,  _
                    ByVal Repartidor_Nombre As String,  _
                    ByVal Cliente_SDO_Nota_Ultimo_Pedido1 As String,  _
                    ByVal Cliente_SDO_Nota_Ultimo_Pedido2 As String,  _
                    ByVal Cliente_SDO_Nota_Ultimo_Pedido3 As String,  _
                    ByVal Cliente_SDO_Nota_Ultimo_Pedido4 As String,  _
                    ByVal Zona_SDO_Descripcion As String,  _
                    ByVal Empleado_Apertura_Nombre As String,  _
                    ByVal Importe_Por_Comensal As Decimal,  _
                    ByVal Terminal_Texto_Consumicion As String,  _
                    ByVal Cliente_Tel_Fijo As String,  _
                    ByVal Cliente_Tel_Movil As String,  _
                    ByVal Cliente_SDO_Tel_Fijo As String,  _
                    ByVal Cliente_SDO_Tel_Movil As String,  _
                    ByVal Bavel_Comentario1 As String,  _
                    ByVal Bavel_Comentario2 As String,  _
                    ByVal Bavel_Comentario3 As String,  _
                    ByVal Cliente_PrefijoIBAN As String,  _
                    ByVal Cliente_CuentaCorriente As String,  _
                    ByVal Cliente_CCC_Mascara As String,  _
                    ByVal Cliente_Nota_Ultimo_Pedido1_SDO As String,  _
                    ByVal Cliente_Nota_Ultimo_Pedido2_SDO As String,  _
                    ByVal Cliente_Nota_Ultimo_Pedido3_SDO As String,  _
                    ByVal Cliente_Nota_Ultimo_Pedido4_SDO As String,  _
                    ByVal IdWeblink As Integer,  _
                    ByVal IdMarketplace As String,  _
                    ByVal Importe_Agrupacion1 As Decimal,  _
                    ByVal Importe_Agrupacion2 As Decimal,  _
                    ByVal Importe_Agrupacion3 As Decimal,  _
                    ByVal CodBarrasAparcar As String,  _
                    ByVal Importe_Dto_Lineas As Decimal,  _
                    ByVal Importe_Dto_Total As Decimal,  _
                    ByVal Coment_Seg_Imp_1 As String,  _
                    ByVal Coment_Seg_Imp_2 As String,  _
                    ByVal Coment_Seg_Imp_3 As String,  _
                    ByVal Coment_Seg_Imp_4 As String,  _
                    ByVal Yoin_Codigo As String,  _
                    ByVal Yoin_Puntos As Integer,  _
                    ByVal JWTImpresion As String,  _
                    ByVal UrlAutofactura As String,  _
                    ByVal Nombre_Fiscal_Largo As String,  _
                    ByVal UrlReviews As String) As DocImpresionAuxRow
            Dim rowDocImpresionAuxRow As DocImpresionAuxRow = CType(Me.NewRow,DocImpresionAuxRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Terminal_Desc, Cliente_Nombre_Comercial, Cliente_Provincia, Salon_Desc, Comentario_Repeticiones_TicFac, Texto_Emision_Comprobante, Total_Bases, Total_IVAS, Agrupacion1, Agrupacion2, Agrupacion3, Empleado_Cierre_Nombre, Repartidor_Nombre, Cliente_SDO_Nota_Ultimo_Pedido1, Cliente_SDO_Nota_Ultimo_Pedido2, Cliente_SDO_Nota_Ultimo_Pedido3, Cliente_SDO_Nota_Ultimo_Pedido4, Zona_SDO_Descripcion, Empleado_Apertura_Nombre, Importe_Por_Comensal, Terminal_Texto_Consumicion, Cliente_Tel_Fijo, Cliente_Tel_Movil, Cliente_SDO_Tel_Fijo, Cliente_SDO_Tel_Movil, Bavel_Comentario1, Bavel_Comentario2, Bavel_Comentario3, Cliente_PrefijoIBAN, Cliente_CuentaCorriente, Cliente_CCC_Mascara, Cliente_Nota_Ultimo_Pedido1_SDO, Cliente_Nota_Ultimo_Pedido2_SDO, Cliente_Nota_Ultimo_Pedido3_SDO, Cliente_Nota_Ultimo_Pedido4_SDO, IdWeblink, IdMarketplace, Importe_Agrupacion1, Importe_Agrupacion2, Importe_Agrupacion3, CodBarrasAparcar, Importe_Dto_Lineas, Importe_Dto_Total, Coment_Seg_Imp_1, Coment_Seg_Imp_2, Coment_Seg_Imp_3, Coment_Seg_Imp_4, Yoin_Codigo, Yoin_Puntos, JWTImpresion, UrlAutofactura, Nombre_Fiscal_Largo, UrlReviews}
            rowDocImpresionAuxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocImpresionAuxRow)
            Return rowDocImpresionAuxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNumero(ByVal Serie As String, ByVal Numero As Decimal) As DocImpresionAuxRow
            Return CType(Me.Rows.Find(New Object() {Serie, Numero}),DocImpresionAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocImpresionAuxDataTable = CType(MyBase.Clone,DocImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocImpresionAuxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTerminal_Desc = MyBase.Columns("Terminal_Desc")
            Me.columnCliente_Nombre_Comercial = MyBase.Columns("Cliente_Nombre_Comercial")
            Me.columnCliente_Provincia = MyBase.Columns("Cliente_Provincia")
            Me.columnSalon_Desc = MyBase.Columns("Salon_Desc")
            Me.columnComentario_Repeticiones_TicFac = MyBase.Columns("Comentario_Repeticiones_TicFac")
            Me.columnTexto_Emision_Comprobante = MyBase.Columns("Texto_Emision_Comprobante")
            Me.columnTotal_Bases = MyBase.Columns("Total_Bases")
            Me.columnTotal_IVAS = MyBase.Columns("Total_IVAS")
            Me.columnAgrupacion1 = MyBase.Columns("Agrupacion1")
            Me.columnAgrupacion2 = MyBase.Columns("Agrupacion2")
            Me.columnAgrupacion3 = MyBase.Columns("Agrupacion3")
            Me.columnEmpleado_Cierre_Nombre = MyBase.Columns("Empleado_Cierre_Nombre")
            Me.columnRepartidor_Nombre = MyBase.Columns("Repartidor_Nombre")
            Me.columnCliente_SDO_Nota_Ultimo_Pedido1 = MyBase.Columns("Cliente_SDO_Nota_Ultimo_Pedido1")
            Me.columnCliente_SDO_Nota_Ultimo_Pedido2 = MyBase.Columns("Cliente_SDO_Nota_Ultimo_Pedido2")
            Me.columnCliente_SDO_Nota_Ultimo_Pedido3 = MyBase.Columns("Cliente_SDO_Nota_Ultimo_Pedido3")
            Me.columnCliente_SDO_Nota_Ultimo_Pedido4 = MyBase.Columns("Cliente_SDO_Nota_Ultimo_Pedido4")
            Me.columnZona_SDO_Descripcion = MyBase.Columns("Zona_SDO_Descripcion")
            Me.columnEmpleado_Apertura_Nombre = MyBase.Columns("Empleado_Apertura_Nombre")
            Me.columnImporte_Por_Comensal = MyBase.Columns("Importe_Por_Comensal")
            Me.columnTerminal_Texto_Consumicion = MyBase.Columns("Terminal_Texto_Consumicion")
            Me.columnCliente_Tel_Fijo = MyBase.Columns("Cliente_Tel_Fijo")
            Me.columnCliente_Tel_Movil = MyBase.Columns("Cliente_Tel_Movil")
            Me.columnCliente_SDO_Tel_Fijo = MyBase.Columns("Cliente_SDO_Tel_Fijo")
            Me.columnCliente_SDO_Tel_Movil = MyBase.Columns("Cliente_SDO_Tel_Movil")
            Me.columnBavel_Comentario1 = MyBase.Columns("Bavel_Comentario1")
            Me.columnBavel_Comentario2 = MyBase.Columns("Bavel_Comentario2")
            Me.columnBavel_Comentario3 = MyBase.Columns("Bavel_Comentario3")
            Me.columnCliente_PrefijoIBAN = MyBase.Columns("Cliente_PrefijoIBAN")
            Me.columnCliente_CuentaCorriente = MyBase.Columns("Cliente_CuentaCorriente")
            Me.columnCliente_CCC_Mascara = MyBase.Columns("Cliente_CCC_Mascara")
            Me.columnCliente_Nota_Ultimo_Pedido1_SDO = MyBase.Columns("Cliente_Nota_Ultimo_Pedido1_SDO")
            Me.columnCliente_Nota_Ultimo_Pedido2_SDO = MyBase.Columns("Cliente_Nota_Ultimo_Pedido2_SDO")
            Me.columnCliente_Nota_Ultimo_Pedido3_SDO = MyBase.Columns("Cliente_Nota_Ultimo_Pedido3_SDO")
            Me.columnCliente_Nota_Ultimo_Pedido4_SDO = MyBase.Columns("Cliente_Nota_Ultimo_Pedido4_SDO")
            Me.columnIdWeblink = MyBase.Columns("IdWeblink")
            Me.columnIdMarketplace = MyBase.Columns("IdMarketplace")
            Me.columnImporte_Agrupacion1 = MyBase.Columns("Importe_Agrupacion1")
            Me.columnImporte_Agrupacion2 = MyBase.Columns("Importe_Agrupacion2")
            Me.columnImporte_Agrupacion3 = MyBase.Columns("Importe_Agrupacion3")
            Me.columnCodBarrasAparcar = MyBase.Columns("CodBarrasAparcar")
            Me.columnImporte_Dto_Lineas = MyBase.Columns("Importe_Dto_Lineas")
            Me.columnImporte_Dto_Total = MyBase.Columns("Importe_Dto_Total")
            Me.columnComent_Seg_Imp_1 = MyBase.Columns("Coment_Seg_Imp_1")
            Me.columnComent_Seg_Imp_2 = MyBase.Columns("Coment_Seg_Imp_2")
            Me.columnComent_Seg_Imp_3 = MyBase.Columns("Coment_Seg_Imp_3")
            Me.columnComent_Seg_Imp_4 = MyBase.Columns("Coment_Seg_Imp_4")
            Me.columnYoin_Codigo = MyBase.Columns("Yoin_Codigo")
            Me.columnYoin_Puntos = MyBase.Columns("Yoin_Puntos")
            Me.columnJWTImpresion = MyBase.Columns("JWTImpresion")
            Me.columnUrlAutofactura = MyBase.Columns("UrlAutofactura")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
            Me.columnUrlReviews = MyBase.Columns("UrlReviews")
        End Sub
        
    End Class
    
End Class
