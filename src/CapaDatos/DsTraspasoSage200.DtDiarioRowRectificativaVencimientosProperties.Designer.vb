Option Strict Off
Option Explicit On

Partial Public Class DsTraspasoSage200
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtDiarioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoIva4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoIva4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoIva4' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoIva4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseIva4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.BaseIva4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseIva4' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.BaseIva4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorIVA4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorIVA4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorIVA4' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorIVA4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuotaIVa4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CuotaIVa4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuotaIVa4' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CuotaIVa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorRecargoEquivalencia4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorRecargoEquivalencia4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorRecargoEquivalencia4' de la tabla 'DtDiario' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorRecargoEquivalencia4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RecargoEquivalencia4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.RecargoEquivalencia4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia4' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.RecargoEquivalencia4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoTransaccion5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoTransaccion5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoTransaccion5' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoTransaccion5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodigoIva5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CodigoIva5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoIva5' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CodigoIva5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseIva5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.BaseIva5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseIva5' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.BaseIva5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorIVA5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorIVA5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorIVA5' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorIVA5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuotaIva5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CuotaIva5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuotaIva5' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CuotaIva5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PorRecargoEquivalencia5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.PorRecargoEquivalencia5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorRecargoEquivalencia5' de la tabla 'DtDiario' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.PorRecargoEquivalencia5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RecargoEquivalencia5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.RecargoEquivalencia5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia5' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.RecargoEquivalencia5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClaseAbonoRectificativas() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ClaseAbonoRectificativasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaseAbonoRectificativas' de la tabla 'DtDiario' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ClaseAbonoRectificativasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoRectificativa() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.TipoRectificativaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRectificativa' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.TipoRectificativaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EjercicioFacturaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.EjercicioFacturaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EjercicioFacturaOriginal' de la tabla 'DtDiario' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.EjercicioFacturaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SerieFacturaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.SerieFacturaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SerieFacturaOriginal' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.SerieFacturaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroFacturaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.NumeroFacturaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroFacturaOriginal' de la tabla 'DtDiario' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.NumeroFacturaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaFacturaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.FechaFacturaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFacturaOriginal' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.FechaFacturaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseImponibleOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.BaseImponibleOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseImponibleOriginal' de la tabla 'DtDiario' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.BaseImponibleOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CuotaIvaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CuotaIvaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuotaIvaOriginal' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CuotaIvaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LibreA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.LibreA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LibreA1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.LibreA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LibreA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.LibreA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LibreA2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.LibreA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCarteraIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.TipoCarteraIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCarteraIME' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.TipoCarteraIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ImporteVto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVto1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ImporteVto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaVto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.FechaVto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaVto1' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.FechaVto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ImporteVto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVto2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ImporteVto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaVto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.FechaVto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaVto2' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.FechaVto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVto3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ImporteVto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVto3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ImporteVto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaVto3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.FechaVto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaVto3' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.FechaVto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImporteVto4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.ImporteVto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVto4' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.ImporteVto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FechaVto4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.FechaVto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaVto4' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.FechaVto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SiglaNacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.SiglaNacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SiglaNacion' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.SiglaNacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CifDni() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.CifDniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CifDni' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.CifDniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroFacturaInicial() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.NumeroFacturaInicialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroFacturaInicial' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.NumeroFacturaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroFacturaFinal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDiario.NumeroFacturaFinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroFacturaFinal' de la tabla 'DtDiario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDiario.NumeroFacturaFinalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
