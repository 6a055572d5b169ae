Option Strict Off
Option Explicit On

Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocImpresionAuxRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocImpresionAux As DocImpresionAuxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Texto_Emision_Comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Texto_Emision_ComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Texto_Emision_Comprobante' de la tabla 'DocImpresionAux' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Texto_Emision_ComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Total_Bases() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Total_BasesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total_Bases' de la tabla 'DocImpresionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Total_BasesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Total_IVAS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Total_IVASColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total_IVAS' de la tabla 'DocImpresionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Total_IVASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Agrupacion1() As String
            Get
                Return CType(Me(Me.tableDocImpresionAux.Agrupacion1Column),String)
            End Get
            Set
                Me(Me.tableDocImpresionAux.Agrupacion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Agrupacion2() As String
            Get
                Return CType(Me(Me.tableDocImpresionAux.Agrupacion2Column),String)
            End Get
            Set
                Me(Me.tableDocImpresionAux.Agrupacion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Agrupacion3() As String
            Get
                Return CType(Me(Me.tableDocImpresionAux.Agrupacion3Column),String)
            End Get
            Set
                Me(Me.tableDocImpresionAux.Agrupacion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Empleado_Cierre_Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Empleado_Cierre_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Empleado_Cierre_Nombre' de la tabla 'DocImpresionAux' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Empleado_Cierre_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Repartidor_Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Repartidor_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Repartidor_Nombre' de la tabla 'DocImpresionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Repartidor_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_SDO_Nota_Ultimo_Pedido1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_SDO_Nota_Ultimo_Pedido1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_SDO_Nota_Ultimo_Pedido1' de la tabla 'DocImpresionAux'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_SDO_Nota_Ultimo_Pedido1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_SDO_Nota_Ultimo_Pedido2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_SDO_Nota_Ultimo_Pedido2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_SDO_Nota_Ultimo_Pedido2' de la tabla 'DocImpresionAux'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_SDO_Nota_Ultimo_Pedido2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_SDO_Nota_Ultimo_Pedido3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_SDO_Nota_Ultimo_Pedido3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_SDO_Nota_Ultimo_Pedido3' de la tabla 'DocImpresionAux'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_SDO_Nota_Ultimo_Pedido3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_SDO_Nota_Ultimo_Pedido4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_SDO_Nota_Ultimo_Pedido4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_SDO_Nota_Ultimo_Pedido4' de la tabla 'DocImpresionAux'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_SDO_Nota_Ultimo_Pedido4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Zona_SDO_Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Zona_SDO_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Zona_SDO_Descripcion' de la tabla 'DocImpresionAux' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Zona_SDO_DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Empleado_Apertura_Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Empleado_Apertura_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Empleado_Apertura_Nombre' de la tabla 'DocImpresionAux' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Empleado_Apertura_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Por_Comensal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Importe_Por_ComensalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Por_Comensal' de la tabla 'DocImpresionAux' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Importe_Por_ComensalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Terminal_Texto_Consumicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Terminal_Texto_ConsumicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Terminal_Texto_Consumicion' de la tabla 'DocImpresionAux' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Terminal_Texto_ConsumicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_Tel_Fijo' de la tabla 'DocImpresionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_Tel_FijoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_Tel_Movil' de la tabla 'DocImpresionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_Tel_MovilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_SDO_Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_SDO_Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_SDO_Tel_Fijo' de la tabla 'DocImpresionAux' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_SDO_Tel_FijoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_SDO_Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_SDO_Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_SDO_Tel_Movil' de la tabla 'DocImpresionAux' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_SDO_Tel_MovilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bavel_Comentario1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Bavel_Comentario1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Bavel_Comentario1' de la tabla 'DocImpresionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Bavel_Comentario1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bavel_Comentario2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Bavel_Comentario2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Bavel_Comentario2' de la tabla 'DocImpresionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Bavel_Comentario2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bavel_Comentario3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Bavel_Comentario3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Bavel_Comentario3' de la tabla 'DocImpresionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Bavel_Comentario3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_PrefijoIBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_PrefijoIBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_PrefijoIBAN' de la tabla 'DocImpresionAux' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_PrefijoIBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_CuentaCorriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_CuentaCorrienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_CuentaCorriente' de la tabla 'DocImpresionAux' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_CuentaCorrienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_CCC_Mascara() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_CCC_MascaraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_CCC_Mascara' de la tabla 'DocImpresionAux' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_CCC_MascaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_Nota_Ultimo_Pedido1_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_Nota_Ultimo_Pedido1_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_Nota_Ultimo_Pedido1_SDO' de la tabla 'DocImpresionAu"& _ 
                            "x' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_Nota_Ultimo_Pedido1_SDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_Nota_Ultimo_Pedido2_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_Nota_Ultimo_Pedido2_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_Nota_Ultimo_Pedido2_SDO' de la tabla 'DocImpresionAu"& _ 
                            "x' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_Nota_Ultimo_Pedido2_SDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_Nota_Ultimo_Pedido3_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_Nota_Ultimo_Pedido3_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_Nota_Ultimo_Pedido3_SDO' de la tabla 'DocImpresionAu"& _ 
                            "x' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_Nota_Ultimo_Pedido3_SDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cliente_Nota_Ultimo_Pedido4_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Cliente_Nota_Ultimo_Pedido4_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente_Nota_Ultimo_Pedido4_SDO' de la tabla 'DocImpresionAu"& _ 
                            "x' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Cliente_Nota_Ultimo_Pedido4_SDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IdWeblink() As Integer
            Get
                Return CType(Me(Me.tableDocImpresionAux.IdWeblinkColumn),Integer)
            End Get
            Set
                Me(Me.tableDocImpresionAux.IdWeblinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IdMarketplace() As String
            Get
                Return CType(Me(Me.tableDocImpresionAux.IdMarketplaceColumn),String)
            End Get
            Set
                Me(Me.tableDocImpresionAux.IdMarketplaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Agrupacion1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Importe_Agrupacion1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Agrupacion1' de la tabla 'DocImpresionAux' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Importe_Agrupacion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Agrupacion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Importe_Agrupacion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Agrupacion2' de la tabla 'DocImpresionAux' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Importe_Agrupacion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Agrupacion3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocImpresionAux.Importe_Agrupacion3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Agrupacion3' de la tabla 'DocImpresionAux' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocImpresionAux.Importe_Agrupacion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodBarrasAparcar() As String
            Get
                Return CType(Me(Me.tableDocImpresionAux.CodBarrasAparcarColumn),String)
            End Get
            Set
                Me(Me.tableDocImpresionAux.CodBarrasAparcarColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
