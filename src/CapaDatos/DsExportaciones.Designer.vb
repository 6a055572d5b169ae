Option Strict Off
Option Explicit On

' The typed DataSet DsExportaciones: the in-memory tables of the sales exports (CapaDatosProcesos's PosExportWriter:
' by hour, by day, sold items), with the columns the writer reads.
Partial Public Class DsExportaciones
    Inherits Global.System.Data.DataSet

    Private tableDtDocHoras As DtDocHorasDataTable
    Private tableDtDocumentos As DtDocumentosDataTable
    Private tableDtLineasDocumentos As DtLineasDocumentosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocHoras() As DtDocHorasDataTable
        Get
            Return Me.tableDtDocHoras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocumentos() As DtDocumentosDataTable
        Get
            Return Me.tableDtDocumentos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtLineasDocumentos() As DtLineasDocumentosDataTable
        Get
            Return Me.tableDtLineasDocumentos
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsExportaciones = CType(MyBase.Clone,DsExportaciones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtDocHoras = CType(MyBase.Tables("DtDocHoras"),DtDocHorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocHoras) Is Nothing) Then
                Me.tableDtDocHoras.InitVars
            End If
        End If
        Me.tableDtDocumentos = CType(MyBase.Tables("DtDocumentos"),DtDocumentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocumentos) Is Nothing) Then
                Me.tableDtDocumentos.InitVars
            End If
        End If
        Me.tableDtLineasDocumentos = CType(MyBase.Tables("DtLineasDocumentos"),DtLineasDocumentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLineasDocumentos) Is Nothing) Then
                Me.tableDtLineasDocumentos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsExportaciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsExportaciones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtDocHoras = New DtDocHorasDataTable()
        MyBase.Tables.Add(Me.tableDtDocHoras)
        Me.tableDtDocumentos = New DtDocumentosDataTable()
        MyBase.Tables.Add(Me.tableDtDocumentos)
        Me.tableDtLineasDocumentos = New DtLineasDocumentosDataTable()
        MyBase.Tables.Add(Me.tableDtLineasDocumentos)
    End Sub

    Public Delegate Sub DtDocHorasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocHorasRowChangeEvent)

    Public Delegate Sub DtDocumentosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocumentosRowChangeEvent)

    Public Delegate Sub DtLineasDocumentosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtLineasDocumentosRowChangeEvent)

    Partial Public Class DtDocHorasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocHorasRow)
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnHora As Global.System.Data.DataColumn
        Private columnMinutos As Global.System.Data.DataColumn
        Private columnNumTickets As Global.System.Data.DataColumn
        Private columnComensales As Global.System.Data.DataColumn
        Private columnBase1 As Global.System.Data.DataColumn
        Private columnBase2 As Global.System.Data.DataColumn
        Private columnBase3 As Global.System.Data.DataColumn
        Private columnBase4 As Global.System.Data.DataColumn
        Private columnBase5 As Global.System.Data.DataColumn
        Private columnIVA1 As Global.System.Data.DataColumn
        Private columnIVA2 As Global.System.Data.DataColumn
        Private columnIVA3 As Global.System.Data.DataColumn
        Private columnIVA4 As Global.System.Data.DataColumn
        Private columnIVA5 As Global.System.Data.DataColumn
        Private columnImpIva1 As Global.System.Data.DataColumn
        Private columnImpIva2 As Global.System.Data.DataColumn
        Private columnImpIva3 As Global.System.Data.DataColumn
        Private columnImpIva4 As Global.System.Data.DataColumn
        Private columnImpIva5 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocHoras"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property MinutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutos
            End Get
        End Property

        Public ReadOnly Property NumTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTickets
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property ImpIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva1
            End Get
        End Property

        Public ReadOnly Property ImpIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva2
            End Get
        End Property

        Public ReadOnly Property ImpIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva3
            End Get
        End Property

        Public ReadOnly Property ImpIva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva4
            End Get
        End Property

        Public ReadOnly Property ImpIva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocHorasRow
            Get
                Return CType(Me.Rows(index),DtDocHorasRow)
            End Get
        End Property

        Public Event DtDocHorasRowChanging As DtDocHorasRowChangeEventHandler

        Public Event DtDocHorasRowChanged As DtDocHorasRowChangeEventHandler

        Public Event DtDocHorasRowDeleting As DtDocHorasRowChangeEventHandler

        Public Event DtDocHorasRowDeleted As DtDocHorasRowChangeEventHandler

        Public Overloads Sub AddDtDocHorasRow(ByVal row As DtDocHorasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocHorasRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Hora As Decimal, ByVal Minutos As Decimal, ByVal NumTickets As Decimal, ByVal Comensales As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal ImpIva1 As Decimal, ByVal ImpIva2 As Decimal, ByVal ImpIva3 As Decimal, ByVal ImpIva4 As Decimal, ByVal ImpIva5 As Decimal) As DtDocHorasRow
            Dim rowDtDocHorasRow As DtDocHorasRow = CType(Me.NewRow,DtDocHorasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Hora, Minutos, NumTickets, Comensales, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, ImpIva1, ImpIva2, ImpIva3, ImpIva4, ImpIva5}
            rowDtDocHorasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocHorasRow)
            Return rowDtDocHorasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocHorasDataTable = CType(MyBase.Clone,DtDocHorasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocHorasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnMinutos = MyBase.Columns("Minutos")
            Me.columnNumTickets = MyBase.Columns("NumTickets")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImpIva1 = MyBase.Columns("ImpIva1")
            Me.columnImpIva2 = MyBase.Columns("ImpIva2")
            Me.columnImpIva3 = MyBase.Columns("ImpIva3")
            Me.columnImpIva4 = MyBase.Columns("ImpIva4")
            Me.columnImpIva5 = MyBase.Columns("ImpIva5")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnMinutos = New Global.System.Data.DataColumn("Minutos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinutos)
            Me.columnNumTickets = New Global.System.Data.DataColumn("NumTickets", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTickets)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImpIva1 = New Global.System.Data.DataColumn("ImpIva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva1)
            Me.columnImpIva2 = New Global.System.Data.DataColumn("ImpIva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva2)
            Me.columnImpIva3 = New Global.System.Data.DataColumn("ImpIva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva3)
            Me.columnImpIva4 = New Global.System.Data.DataColumn("ImpIva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva4)
            Me.columnImpIva5 = New Global.System.Data.DataColumn("ImpIva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva5)
        End Sub

        Public Function NewDtDocHorasRow() As DtDocHorasRow
            Return CType(Me.NewRow,DtDocHorasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocHorasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocHorasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocHorasRowChanged(Me, New DtDocHorasRowChangeEvent(CType(e.Row,DtDocHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocHorasRowChanging(Me, New DtDocHorasRowChangeEvent(CType(e.Row,DtDocHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocHorasRowDeleted(Me, New DtDocHorasRowChangeEvent(CType(e.Row,DtDocHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocHorasRowDeleting(Me, New DtDocHorasRowChangeEvent(CType(e.Row,DtDocHorasRow), e.Action))
        End Sub

        Public Sub RemoveDtDocHorasRow(ByVal row As DtDocHorasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocHorasRow
        Inherits Global.System.Data.DataRow
        Private tableDtDocHoras As DtDocHorasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocHoras = CType(Me.Table,DtDocHorasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocHoras.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocHoras.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Hora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.HoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.HoraColumn) = value
            End Set
        End Property

        Public Function IsHoraNull() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.HoraColumn)
        End Function

        Public Sub SetHoraNull()
            Me(Me.tableDtDocHoras.HoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Minutos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.MinutosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minutos' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.MinutosColumn) = value
            End Set
        End Property

        Public Function IsMinutosNull() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.MinutosColumn)
        End Function

        Public Sub SetMinutosNull()
            Me(Me.tableDtDocHoras.MinutosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NumTickets() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.NumTicketsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTickets' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.NumTicketsColumn) = value
            End Set
        End Property

        Public Function IsNumTicketsNull() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.NumTicketsColumn)
        End Function

        Public Sub SetNumTicketsNull()
            Me(Me.tableDtDocHoras.NumTicketsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.ComensalesColumn) = value
            End Set
        End Property

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDocHoras.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.Base1Column) = value
            End Set
        End Property

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocHoras.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.Base2Column) = value
            End Set
        End Property

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocHoras.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.Base3Column) = value
            End Set
        End Property

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocHoras.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.Base4Column) = value
            End Set
        End Property

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocHoras.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.Base5Column) = value
            End Set
        End Property

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocHoras.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.IVA1Column) = value
            End Set
        End Property

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocHoras.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.IVA2Column) = value
            End Set
        End Property

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocHoras.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.IVA3Column) = value
            End Set
        End Property

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocHoras.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.IVA4Column) = value
            End Set
        End Property

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocHoras.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.IVA5Column) = value
            End Set
        End Property

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocHoras.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.ImpIva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva1' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.ImpIva1Column) = value
            End Set
        End Property

        Public Function IsImpIva1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.ImpIva1Column)
        End Function

        Public Sub SetImpIva1Null()
            Me(Me.tableDtDocHoras.ImpIva1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.ImpIva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva2' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.ImpIva2Column) = value
            End Set
        End Property

        Public Function IsImpIva2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.ImpIva2Column)
        End Function

        Public Sub SetImpIva2Null()
            Me(Me.tableDtDocHoras.ImpIva2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.ImpIva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva3' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.ImpIva3Column) = value
            End Set
        End Property

        Public Function IsImpIva3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.ImpIva3Column)
        End Function

        Public Sub SetImpIva3Null()
            Me(Me.tableDtDocHoras.ImpIva3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.ImpIva4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva4' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.ImpIva4Column) = value
            End Set
        End Property

        Public Function IsImpIva4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.ImpIva4Column)
        End Function

        Public Sub SetImpIva4Null()
            Me(Me.tableDtDocHoras.ImpIva4Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocHoras.ImpIva5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva5' in table 'DtDocHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocHoras.ImpIva5Column) = value
            End Set
        End Property

        Public Function IsImpIva5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocHoras.ImpIva5Column)
        End Function

        Public Sub SetImpIva5Null()
            Me(Me.tableDtDocHoras.ImpIva5Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocHorasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DtDocHorasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocHorasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocHorasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DtDocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocumentosRow)
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnNumTickets As Global.System.Data.DataColumn
        Private columnTotComensales As Global.System.Data.DataColumn
        Private columnBase1 As Global.System.Data.DataColumn
        Private columnBase2 As Global.System.Data.DataColumn
        Private columnBase3 As Global.System.Data.DataColumn
        Private columnBase4 As Global.System.Data.DataColumn
        Private columnBase5 As Global.System.Data.DataColumn
        Private columnIVA1 As Global.System.Data.DataColumn
        Private columnIVA2 As Global.System.Data.DataColumn
        Private columnIVA3 As Global.System.Data.DataColumn
        Private columnIVA4 As Global.System.Data.DataColumn
        Private columnIVA5 As Global.System.Data.DataColumn
        Private columnImpIva1 As Global.System.Data.DataColumn
        Private columnImpIva2 As Global.System.Data.DataColumn
        Private columnImpIva3 As Global.System.Data.DataColumn
        Private columnImpIva4 As Global.System.Data.DataColumn
        Private columnImpIva5 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocumentos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property NumTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTickets
            End Get
        End Property

        Public ReadOnly Property TotComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotComensales
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property ImpIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva1
            End Get
        End Property

        Public ReadOnly Property ImpIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva2
            End Get
        End Property

        Public ReadOnly Property ImpIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva3
            End Get
        End Property

        Public ReadOnly Property ImpIva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva4
            End Get
        End Property

        Public ReadOnly Property ImpIva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIva5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocumentosRow
            Get
                Return CType(Me.Rows(index),DtDocumentosRow)
            End Get
        End Property

        Public Event DtDocumentosRowChanging As DtDocumentosRowChangeEventHandler

        Public Event DtDocumentosRowChanged As DtDocumentosRowChangeEventHandler

        Public Event DtDocumentosRowDeleting As DtDocumentosRowChangeEventHandler

        Public Event DtDocumentosRowDeleted As DtDocumentosRowChangeEventHandler

        Public Overloads Sub AddDtDocumentosRow(ByVal row As DtDocumentosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocumentosRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal NumTickets As Decimal, ByVal TotComensales As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal ImpIva1 As Decimal, ByVal ImpIva2 As Decimal, ByVal ImpIva3 As Decimal, ByVal ImpIva4 As Decimal, ByVal ImpIva5 As Decimal) As DtDocumentosRow
            Dim rowDtDocumentosRow As DtDocumentosRow = CType(Me.NewRow,DtDocumentosRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, NumTickets, TotComensales, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, ImpIva1, ImpIva2, ImpIva3, ImpIva4, ImpIva5}
            rowDtDocumentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocumentosRow)
            Return rowDtDocumentosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocumentosDataTable = CType(MyBase.Clone,DtDocumentosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocumentosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumTickets = MyBase.Columns("NumTickets")
            Me.columnTotComensales = MyBase.Columns("TotComensales")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImpIva1 = MyBase.Columns("ImpIva1")
            Me.columnImpIva2 = MyBase.Columns("ImpIva2")
            Me.columnImpIva3 = MyBase.Columns("ImpIva3")
            Me.columnImpIva4 = MyBase.Columns("ImpIva4")
            Me.columnImpIva5 = MyBase.Columns("ImpIva5")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumTickets = New Global.System.Data.DataColumn("NumTickets", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTickets)
            Me.columnTotComensales = New Global.System.Data.DataColumn("TotComensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotComensales)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImpIva1 = New Global.System.Data.DataColumn("ImpIva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva1)
            Me.columnImpIva2 = New Global.System.Data.DataColumn("ImpIva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva2)
            Me.columnImpIva3 = New Global.System.Data.DataColumn("ImpIva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva3)
            Me.columnImpIva4 = New Global.System.Data.DataColumn("ImpIva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva4)
            Me.columnImpIva5 = New Global.System.Data.DataColumn("ImpIva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIva5)
        End Sub

        Public Function NewDtDocumentosRow() As DtDocumentosRow
            Return CType(Me.NewRow,DtDocumentosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocumentosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocumentosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocumentosRowChanged(Me, New DtDocumentosRowChangeEvent(CType(e.Row,DtDocumentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocumentosRowChanging(Me, New DtDocumentosRowChangeEvent(CType(e.Row,DtDocumentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocumentosRowDeleted(Me, New DtDocumentosRowChangeEvent(CType(e.Row,DtDocumentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocumentosRowDeleting(Me, New DtDocumentosRowChangeEvent(CType(e.Row,DtDocumentosRow), e.Action))
        End Sub

        Public Sub RemoveDtDocumentosRow(ByVal row As DtDocumentosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocumentosRow
        Inherits Global.System.Data.DataRow
        Private tableDtDocumentos As DtDocumentosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocumentos = CType(Me.Table,DtDocumentosDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocumentos.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocumentos.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NumTickets() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.NumTicketsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTickets' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.NumTicketsColumn) = value
            End Set
        End Property

        Public Function IsNumTicketsNull() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.NumTicketsColumn)
        End Function

        Public Sub SetNumTicketsNull()
            Me(Me.tableDtDocumentos.NumTicketsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property TotComensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.TotComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotComensales' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.TotComensalesColumn) = value
            End Set
        End Property

        Public Function IsTotComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.TotComensalesColumn)
        End Function

        Public Sub SetTotComensalesNull()
            Me(Me.tableDtDocumentos.TotComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.Base1Column) = value
            End Set
        End Property

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocumentos.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.Base2Column) = value
            End Set
        End Property

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocumentos.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.Base3Column) = value
            End Set
        End Property

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocumentos.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.Base4Column) = value
            End Set
        End Property

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocumentos.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.Base5Column) = value
            End Set
        End Property

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocumentos.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.IVA1Column) = value
            End Set
        End Property

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocumentos.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.IVA2Column) = value
            End Set
        End Property

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocumentos.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.IVA3Column) = value
            End Set
        End Property

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocumentos.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.IVA4Column) = value
            End Set
        End Property

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocumentos.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.IVA5Column) = value
            End Set
        End Property

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocumentos.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.ImpIva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva1' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.ImpIva1Column) = value
            End Set
        End Property

        Public Function IsImpIva1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.ImpIva1Column)
        End Function

        Public Sub SetImpIva1Null()
            Me(Me.tableDtDocumentos.ImpIva1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.ImpIva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva2' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.ImpIva2Column) = value
            End Set
        End Property

        Public Function IsImpIva2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.ImpIva2Column)
        End Function

        Public Sub SetImpIva2Null()
            Me(Me.tableDtDocumentos.ImpIva2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.ImpIva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva3' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.ImpIva3Column) = value
            End Set
        End Property

        Public Function IsImpIva3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.ImpIva3Column)
        End Function

        Public Sub SetImpIva3Null()
            Me(Me.tableDtDocumentos.ImpIva3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.ImpIva4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva4' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.ImpIva4Column) = value
            End Set
        End Property

        Public Function IsImpIva4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.ImpIva4Column)
        End Function

        Public Sub SetImpIva4Null()
            Me(Me.tableDtDocumentos.ImpIva4Column) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpIva5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocumentos.ImpIva5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpIva5' in table 'DtDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocumentos.ImpIva5Column) = value
            End Set
        End Property

        Public Function IsImpIva5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocumentos.ImpIva5Column)
        End Function

        Public Sub SetImpIva5Null()
            Me(Me.tableDtDocumentos.ImpIva5Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocumentosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DtDocumentosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocumentosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocumentosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DtLineasDocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLineasDocumentosRow)
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnPLU As Global.System.Data.DataColumn
        Private columnIVA As Global.System.Data.DataColumn
        Private columnUnid As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnInvitacion As Global.System.Data.DataColumn
        Private columnPersonal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtLineasDocumentos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        Public ReadOnly Property UnidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnid
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacion
            End Get
        End Property

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtLineasDocumentosRow
            Get
                Return CType(Me.Rows(index),DtLineasDocumentosRow)
            End Get
        End Property

        Public Event DtLineasDocumentosRowChanging As DtLineasDocumentosRowChangeEventHandler

        Public Event DtLineasDocumentosRowChanged As DtLineasDocumentosRowChangeEventHandler

        Public Event DtLineasDocumentosRowDeleting As DtLineasDocumentosRowChangeEventHandler

        Public Event DtLineasDocumentosRowDeleted As DtLineasDocumentosRowChangeEventHandler

        Public Overloads Sub AddDtLineasDocumentosRow(ByVal row As DtLineasDocumentosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtLineasDocumentosRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal IVA As Decimal, ByVal Unid As Decimal, ByVal Total As Decimal, ByVal Invitacion As Boolean, ByVal Personal As Boolean) As DtLineasDocumentosRow
            Dim rowDtLineasDocumentosRow As DtLineasDocumentosRow = CType(Me.NewRow,DtLineasDocumentosRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, PLU, IVA, Unid, Total, Invitacion, Personal}
            rowDtLineasDocumentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtLineasDocumentosRow)
            Return rowDtLineasDocumentosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtLineasDocumentosDataTable = CType(MyBase.Clone,DtLineasDocumentosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtLineasDocumentosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnUnid = MyBase.Columns("Unid")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
            Me.columnPersonal = MyBase.Columns("Personal")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnUnid = New Global.System.Data.DataColumn("Unid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnid)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
        End Sub

        Public Function NewDtLineasDocumentosRow() As DtLineasDocumentosRow
            Return CType(Me.NewRow,DtLineasDocumentosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtLineasDocumentosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtLineasDocumentosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtLineasDocumentosRowChanged(Me, New DtLineasDocumentosRowChangeEvent(CType(e.Row,DtLineasDocumentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtLineasDocumentosRowChanging(Me, New DtLineasDocumentosRowChangeEvent(CType(e.Row,DtLineasDocumentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtLineasDocumentosRowDeleted(Me, New DtLineasDocumentosRowChangeEvent(CType(e.Row,DtLineasDocumentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtLineasDocumentosRowDeleting(Me, New DtLineasDocumentosRowChangeEvent(CType(e.Row,DtLineasDocumentosRow), e.Action))
        End Sub

        Public Sub RemoveDtLineasDocumentosRow(ByVal row As DtLineasDocumentosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtLineasDocumentosRow
        Inherits Global.System.Data.DataRow
        Private tableDtLineasDocumentos As DtLineasDocumentosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLineasDocumentos = CType(Me.Table,DtLineasDocumentosDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasDocumentos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtLineasDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasDocumentos.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasDocumentos.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtLineasDocumentos.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasDocumentos.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtLineasDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasDocumentos.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasDocumentos.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtLineasDocumentos.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasDocumentos.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtLineasDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasDocumentos.PLUColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasDocumentos.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtLineasDocumentos.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasDocumentos.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA' in table 'DtLineasDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasDocumentos.IVAColumn) = value
            End Set
        End Property

        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableDtLineasDocumentos.IVAColumn)
        End Function

        Public Sub SetIVANull()
            Me(Me.tableDtLineasDocumentos.IVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Unid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasDocumentos.UnidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unid' in table 'DtLineasDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasDocumentos.UnidColumn) = value
            End Set
        End Property

        Public Function IsUnidNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasDocumentos.UnidColumn)
        End Function

        Public Sub SetUnidNull()
            Me(Me.tableDtLineasDocumentos.UnidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasDocumentos.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtLineasDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasDocumentos.TotalColumn) = value
            End Set
        End Property

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasDocumentos.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtLineasDocumentos.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasDocumentos.InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitacion' in table 'DtLineasDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasDocumentos.InvitacionColumn) = value
            End Set
        End Property

        Public Function IsInvitacionNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasDocumentos.InvitacionColumn)
        End Function

        Public Sub SetInvitacionNull()
            Me(Me.tableDtLineasDocumentos.InvitacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasDocumentos.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'DtLineasDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasDocumentos.PersonalColumn) = value
            End Set
        End Property

        Public Function IsPersonalNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasDocumentos.PersonalColumn)
        End Function

        Public Sub SetPersonalNull()
            Me(Me.tableDtLineasDocumentos.PersonalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtLineasDocumentosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DtLineasDocumentosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtLineasDocumentosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtLineasDocumentosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
