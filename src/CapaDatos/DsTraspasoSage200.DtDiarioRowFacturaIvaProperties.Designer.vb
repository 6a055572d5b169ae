Option Strict Off
Option Explicit On

Partial Public Class DsTraspasoSage200
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtDiarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableDtDiario As DtDiarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteAsiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ImporteAsientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteAsiento' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ImporteAsientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoFactura() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.TipoFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoFactura' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.TipoFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.FacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Factura' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SufacturaNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.SufacturaNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SufacturaNo' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.SufacturaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.TipoDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDocumento' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentoConta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.DocumentoContaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DocumentoConta' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.DocumentoContaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.Descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.Descripcion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComentarioSII() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ComentarioSIIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComentarioSII' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ComentarioSIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaveOperacionFactura() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ClaveOperacionFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveOperacionFactura' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ClaveOperacionFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoTerritorio() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoTerritorioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoTerritorio' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoTerritorioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoTransaccion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoTransaccion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoTransaccion1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoTransaccion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoIva1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoIva1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoIva1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoIva1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseIva1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.BaseIva1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseIva1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.BaseIva1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorIVA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorIVA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorIVA1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorIVA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cuotaiva1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.Cuotaiva1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuotaIva1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.Cuotaiva1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorRecargoEquivalencia1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorRecargoEquivalencia1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorRecargoEquivalencia1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorRecargoEquivalencia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RecargoEquivalencia1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.RecargoEquivalencia1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.RecargoEquivalencia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoRetencion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoRetencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoRetencion' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseRetencion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.BaseRetencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseRetencion' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.BaseRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorRetencion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorRetencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorRetencion' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteRetencion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ImporteRetencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRetencion' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ImporteRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoTransaccion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoTransaccion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoTransaccion2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoTransaccion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoIva2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoIva2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoIva2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoIva2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseIva2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.BaseIva2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseIva2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.BaseIva2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorIVA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorIVA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorIVA2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorIVA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuotaIVA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CuotaIVA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuotaIVA2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CuotaIVA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorRecargoEquivalencia2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorRecargoEquivalencia2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorRecargoEquivalencia2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorRecargoEquivalencia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RecargoEquivalencia2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.RecargoEquivalencia2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.RecargoEquivalencia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoTransaccion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoTransaccion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoTransaccion3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoTransaccion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoIva3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoIva3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoIva3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoIva3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseIva3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.BaseIva3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseIva3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.BaseIva3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorIVA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorIVA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorIVA3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorIVA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuotaIva3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CuotaIva3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuotaIva3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CuotaIva3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorRecargoEquivalencia3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorRecargoEquivalencia3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorRecargoEquivalencia3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorRecargoEquivalencia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RecargoEquivalencia3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.RecargoEquivalencia3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.RecargoEquivalencia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoTransaccion4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoTransaccion4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoTransaccion4' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoTransaccion4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
