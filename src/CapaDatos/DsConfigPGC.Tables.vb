Option Strict Off
Option Explicit On

' Two more tables of DsConfigPGC that the POS accounting export and its configuration screen
' name and no designer piece holds: the cash concepts' accounts of a terminal
' (Config_PGC_ConceptosCaja, a table of the database) and the sales-account lines of a
' document (DtLineasArticulo, the rows of a query, held in memory).

Partial Public Class DsConfigPGC

    ''' <summary>
    ''' The debit and credit accounts of each cash concept, per terminal.
    ''' </summary>
    Public Class Config_PGC_ConceptosCajaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PGC_ConceptosCajaRow)

        ''' <summary>
        ''' The columns are added by name and type only, so every column accepts DBNull and has no
        ''' default value; the getters of the row class turn a null Concepto into 0 and a null
        ''' account into "".
        ''' </summary>
        Public Sub New()
            Me.TableName = "Config_PGC_ConceptosCaja"
            Me.Columns.Add("Terminal", GetType(Decimal))
            Me.Columns.Add("Linea", GetType(Decimal))
            Me.Columns.Add("Concepto", GetType(Decimal))
            Me.Columns.Add("Cuenta_PGC_Debe", GetType(String))
            Me.Columns.Add("Cuenta_PGC_Haber", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Terminal"), Me.Columns("Linea")}
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PGC_ConceptosCajaRow
            Get
                ' The cast holds because NewRowFromBuilder below builds every row of this table as
                ' the typed row class; an index outside 0 to Rows.Count - 1 throws from Rows
                ' before the cast is reached.
                Return CType(Me.Rows(index), Config_PGC_ConceptosCajaRow)
            End Get
        End Property

        Public Function NewConfig_PGC_ConceptosCajaRow() As Config_PGC_ConceptosCajaRow
            ' NewRow goes through NewRowFromBuilder, so the cast cannot fail; the row is detached,
            ' with DBNull in every column, until it is passed to Rows.Add.
            Return CType(Me.NewRow, Config_PGC_ConceptosCajaRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy of the base table call this, so a copy is again of the typed class
            ' and its Item and row properties keep working.
            Return New Config_PGC_ConceptosCajaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PGC_ConceptosCajaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it creates arrays of rows, so results of Select
            ' come back as the typed row class.
            Return GetType(Config_PGC_ConceptosCajaRow)
        End Function
    End Class

    Public Class Config_PGC_ConceptosCajaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend: rows are created only through the table's NewRowFromBuilder, never directly by
        ''' callers.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Terminal() As Decimal
            Get
                ' There is no null check here or in Linea. As key columns they cannot hold DBNull
                ' in a row that is in the table. On a new row whose key has not been set yet, the
                ' cast throws InvalidCastException.
                Return CType(Me("Terminal"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Terminal") = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me("Linea"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Linea") = value
            End Set
        End Property

        Public Property Concepto() As Decimal
            Get
                ' A null concept reads as 0, so a stored 0 and an empty concept look alike;
                ' Me.IsNull("Concepto") tells them apart.
                If Me.IsNull("Concepto") Then Return 0
                Return CType(Me("Concepto"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Concepto") = value
            End Set
        End Property

        Public Property Cuenta_PGC_Debe() As String
            Get
                ' A null debit account reads as "", the same as an empty string stored in the
                ' column; the credit account below follows the same rule.
                If Me.IsNull("Cuenta_PGC_Debe") Then Return ""
                Return CType(Me("Cuenta_PGC_Debe"), String)
            End Get
            Set(ByVal value As String)
                Me("Cuenta_PGC_Debe") = value
            End Set
        End Property

        Public Property Cuenta_PGC_Haber() As String
            Get
                If Me.IsNull("Cuenta_PGC_Haber") Then Return ""
                Return CType(Me("Cuenta_PGC_Haber"), String)
            End Get
            Set(ByVal value As String)
                Me("Cuenta_PGC_Haber") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One document line with the sales account of its article: the account, the VAT rate and the
    ''' line total after surcharges and discounts.
    ''' </summary>
    Public Class DtLineasArticuloDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLineasArticuloRow)

        ''' <summary>
        ''' No primary key or constraint is set, so the same account and rate may appear in any
        ''' number of rows; nothing here groups or sums them.
        ''' </summary>
        Public Sub New()
            Me.TableName = "DtLineasArticulo"
            Me.Columns.Add("Cuenta_PGC_Ventas", GetType(String))
            Me.Columns.Add("IVA", GetType(Decimal))
            Me.Columns.Add("Total_Con_Rec_Dto", GetType(Decimal))
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtLineasArticuloRow
            Get
                Return CType(Me.Rows(index), DtLineasArticuloRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtLineasArticuloDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtLineasArticuloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtLineasArticuloRow)
        End Function
    End Class

    Public Class DtLineasArticuloRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Cuenta_PGC_Ventas() As String
            Get
                ' A null account reads as ""; IsCuenta_PGC_VentasNull below is the way to tell a
                ' missing account from an empty one.
                If Me.IsNull("Cuenta_PGC_Ventas") Then Return ""
                Return CType(Me("Cuenta_PGC_Ventas"), String)
            End Get
            Set(ByVal value As String)
                Me("Cuenta_PGC_Ventas") = value
            End Set
        End Property

        Public Function IsCuenta_PGC_VentasNull() As Boolean
            Return Me.IsNull("Cuenta_PGC_Ventas")
        End Function

        Public Property IVA() As Decimal
            Get
                ' Null rate and null total both read as 0, so a sum of Total_Con_Rec_Dto over the
                ' rows counts a line with no total as 0.
                If Me.IsNull("IVA") Then Return 0
                Return CType(Me("IVA"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("IVA") = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                If Me.IsNull("Total_Con_Rec_Dto") Then Return 0
                Return CType(Me("Total_Con_Rec_Dto"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Total_Con_Rec_Dto") = value
            End Set
        End Property
    End Class

End Class
