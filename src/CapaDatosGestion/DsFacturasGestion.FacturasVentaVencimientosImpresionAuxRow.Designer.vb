Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasVentaVencimientosImpresionAuxRow
        Inherits Global.System.Data.DataRow
        
        Private tableFacturasVentaVencimientosImpresionAux As FacturasVentaVencimientosImpresionAuxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Vto8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Vto8' de la tabla 'FacturasVentaVencimientosImpresionAux'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Vto8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Vto8' de la tabla 'FacturasVentaVencimientosImpresi"& _ 
                            "onAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Vto9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Vto9' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Vto9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Vto9' de la tabla 'FacturasVentaVencimientosImpresi"& _ 
                            "onAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Vto10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Vto10' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Vto10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Vto10' de la tabla 'FacturasVentaVencimientosImpres"& _ 
                            "ionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Vto11() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Vto11' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Vto11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Vto11' de la tabla 'FacturasVentaVencimientosImpres"& _ 
                            "ionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Vto12() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Vto12' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Importe_Vto12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe_Vto12' de la tabla 'FacturasVentaVencimientosImpres"& _ 
                            "ionAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro1' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro2' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro3' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro4' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro5' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro6' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro7' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro8' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro9' de la tabla 'FacturasVentaVencimientosImpresion"& _ 
                            "Aux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro10' de la tabla 'FacturasVentaVencimientosImpresio"& _ 
                            "nAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro11() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro11' de la tabla 'FacturasVentaVencimientosImpresio"& _ 
                            "nAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedioCobro12() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MedioCobro12' de la tabla 'FacturasVentaVencimientosImpresio"& _ 
                            "nAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago1' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago2' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago3' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago4' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago5' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago6' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago7' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago8' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago9' de la tabla 'FacturasVentaVencimientosImpresionA"& _ 
                            "ux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago10' de la tabla 'FacturasVentaVencimientosImpresio"& _ 
                            "nAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FormaPago11() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago11' de la tabla 'FacturasVentaVencimientosImpresio"& _ 
                            "nAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
