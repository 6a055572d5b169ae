Option Strict Off
Option Explicit On

' Typed DataSet DsLectorPrecios: the members, row classes and events that its designer
' pieces name but no file holds, written in the designer's own shape from the columns the
' pieces declare and the callers read.

Partial Public Class DsLectorPrecios
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Field for the TYC table, created first in InitClass. LectorPrecio_TYC returns this same
    ''' instance, which is also the one in Tables.
    ''' </summary>
    Private tableLectorPrecio_TYC As LectorPrecio_TYCDataTable
    ''' <summary>
    ''' Field for the TipoPrecio table, created second; LectorPrecio_TipoPrecio returns it.
    ''' </summary>
    Private tableLectorPrecio_TipoPrecio As LectorPrecio_TipoPrecioDataTable
    ''' <summary>
    ''' Field for the Articulos table, created third; it is the table that offers FindByCodigo.
    ''' </summary>
    Private tableLectorPrecio_Articulos As LectorPrecio_ArticulosDataTable
    ''' <summary>
    ''' Field for the ArticulosPerfil table, created fourth.
    ''' </summary>
    Private tableLectorPrecio_ArticulosPerfil As LectorPrecio_ArticulosPerfilDataTable
    ''' <summary>
    ''' Field for the TemporadasRebajas table, created fifth.
    ''' </summary>
    Private tableLectorPrecio_TemporadasRebajas As LectorPrecio_TemporadasRebajasDataTable
    ''' <summary>
    ''' Field for the Alternativo table, created last. Its rows are keyed by the string
    ''' Codigo_Alternativo and carry a Decimal Codigo and a Decimal Unidades.
    ''' </summary>
    Private tableLectorPrecio_Alternativo As LectorPrecio_AlternativoDataTable

    ''' <summary>
    ''' Builds all six tables between BeginInit and EndInit. Afterwards every table property is
    ''' non-Nothing and Tables holds the six tables in InitClass order.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed access to the same instance as Tables("LectorPrecio_TYC"), so callers skip the cast.
    ''' </summary>
    Public ReadOnly Property LectorPrecio_TYC() As LectorPrecio_TYCDataTable
        Get
            Return Me.tableLectorPrecio_TYC
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the TipoPrecio table. It has no primary key, so a lookup has to filter
    ''' rather than Find.
    ''' </summary>
    Public ReadOnly Property LectorPrecio_TipoPrecio() As LectorPrecio_TipoPrecioDataTable
        Get
            Return Me.tableLectorPrecio_TipoPrecio
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the Articulos table and its FindByCodigo.
    ''' </summary>
    Public ReadOnly Property LectorPrecio_Articulos() As LectorPrecio_ArticulosDataTable
        Get
            Return Me.tableLectorPrecio_Articulos
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the ArticulosPerfil table.
    ''' </summary>
    Public ReadOnly Property LectorPrecio_ArticulosPerfil() As LectorPrecio_ArticulosPerfilDataTable
        Get
            Return Me.tableLectorPrecio_ArticulosPerfil
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the TemporadasRebajas table.
    ''' </summary>
    Public ReadOnly Property LectorPrecio_TemporadasRebajas() As LectorPrecio_TemporadasRebajasDataTable
        Get
            Return Me.tableLectorPrecio_TemporadasRebajas
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the Alternativo table, keyed by Codigo_Alternativo.
    ''' </summary>
    Public ReadOnly Property LectorPrecio_Alternativo() As LectorPrecio_AlternativoDataTable
        Get
            Return Me.tableLectorPrecio_Alternativo
        End Get
    End Property

    ''' <summary>
    ''' Each table's index follows the order of the adds: TYC 0, TipoPrecio 1, Articulos 2,
    ''' ArticulosPerfil 3, TemporadasRebajas 4, Alternativo 5. No DataRelation joins them, so
    ''' callers must match an Articulos Codigo to a TemporadasRebajas Cod_Articulo or an Alternativo
    ''' Codigo themselves.
    ''' </summary>
    Private Sub InitClass()
        ' Becomes the root element name when the set is written or read as XML.
        Me.DataSetName = "DsLectorPrecios"
        Me.tableLectorPrecio_TYC = New LectorPrecio_TYCDataTable()
        MyBase.Tables.Add(Me.tableLectorPrecio_TYC)
        Me.tableLectorPrecio_TipoPrecio = New LectorPrecio_TipoPrecioDataTable()
        MyBase.Tables.Add(Me.tableLectorPrecio_TipoPrecio)
        Me.tableLectorPrecio_Articulos = New LectorPrecio_ArticulosDataTable()
        MyBase.Tables.Add(Me.tableLectorPrecio_Articulos)
        Me.tableLectorPrecio_ArticulosPerfil = New LectorPrecio_ArticulosPerfilDataTable()
        MyBase.Tables.Add(Me.tableLectorPrecio_ArticulosPerfil)
        Me.tableLectorPrecio_TemporadasRebajas = New LectorPrecio_TemporadasRebajasDataTable()
        MyBase.Tables.Add(Me.tableLectorPrecio_TemporadasRebajas)
        Me.tableLectorPrecio_Alternativo = New LectorPrecio_AlternativoDataTable()
        MyBase.Tables.Add(Me.tableLectorPrecio_Alternativo)
    End Sub

    Partial Public Class LectorPrecio_TYCDataTable


        ''' <summary>
        ''' Sets the table name before InitClass, as the other tables do. The name is what XML
        ''' output and Tables lookups use.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "LectorPrecio_TYC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the column object behind the row's Articulo property, for use with Select, a
        ''' DataView or the row indexer without the name string.
        ''' </summary>
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' Column object behind the row's D1 property; the D2 and D3 accessors below follow the
        ''' same pattern.
        ''' </summary>
        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        ''' <summary>
        ''' Column behind DescripcionD1, one of the TYC columns the row class treats as nullable.
        ''' </summary>
        Public ReadOnly Property DescripcionD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionD1
            End Get
        End Property

        Public ReadOnly Property DescripcionD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionD2
            End Get
        End Property

        Public ReadOnly Property DescripcionD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionD3
            End Get
        End Property

        ''' <summary>
        ''' Column behind PVP1. PVP1 to PVP5 are five separate columns, each with its own accessor
        ''' here and its own row property.
        ''' </summary>
        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        ''' <summary>
        ''' Column behind Precio_Rebajas_1. The Dto_Rebajas_1 accessor below and the numbered 2 and
        ''' 3 accessors repeat the pattern.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3
            End Get
        End Property
    End Class

    Partial Public Class LectorPrecio_TYCRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the owning table as the typed TYC class, so properties reach their columns
        ''' without casting Table each time.
        ''' </summary>
        Private tableLectorPrecio_TYC As LectorPrecio_TYCDataTable

        ''' <summary>
        ''' Only the TYC table's row builder reaches this constructor. The builder attaches the row
        ''' to its table before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLectorPrecio_TYC = CType(Me.Table, LectorPrecio_TYCDataTable)
        End Sub

        ''' <summary>
        ''' Unguarded Decimal getter: a DBNull in Articulo surfaces as a plain InvalidCastException,
        ''' not as StrongTypingException.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.ArticuloColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the D1 value as Decimal. Like D2 and D3, the getter has no DBNull guard.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.D1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.D2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.D3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable column: DBNull is rethrown as StrongTypingException naming DescripcionD1. Call
        ''' IsDescripcionD1Null before reading when the value may be absent.
        ''' </summary>
        Public Property DescripcionD1() As String
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TYC.DescripcionD1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionD1' in table 'LectorPrecio_TYC' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the row indexer on an attached row outside BeginEdit raises
                ' the table's change events with action Change for this single field.
                Me(Me.tableLectorPrecio_TYC.DescripcionD1Column) = value
            End Set
        End Property

        Public Property DescripcionD2() As String
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TYC.DescripcionD2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionD2' in table 'LectorPrecio_TYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.DescripcionD2Column) = value
            End Set
        End Property

        Public Property DescripcionD3() As String
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TYC.DescripcionD3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionD3' in table 'LectorPrecio_TYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.DescripcionD3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. The five prices are distinct properties, so a caller choosing one by
        ''' a number n needs a Select Case or the column looked up by the name "PVP" &amp; n.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.PVP1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.PVP2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.PVP3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.PVP4Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.PVP5Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal read from the Precio_Rebajas_1 column; DBNull throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property Precio_Rebajas_1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.Precio_Rebajas_1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Precio_Rebajas_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal partner of Precio_Rebajas_1. Numbers pair by suffix, so index 2 reads
        ''' Dto_Rebajas_2.
        ''' </summary>
        Public Property Dto_Rebajas_1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.Dto_Rebajas_1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Dto_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.Precio_Rebajas_2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Precio_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.Dto_Rebajas_2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Dto_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.Precio_Rebajas_3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Precio_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same unguarded Decimal pattern as Dto_Rebajas_1 and Dto_Rebajas_2.
        ''' </summary>
        Public Property Dto_Rebajas_3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.Dto_Rebajas_3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Dto_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike Precio_Rebajas_1, this getter expects DBNull and rethrows it as
        ''' StrongTypingException. Check IsPrecio_Rebajado_1Null before reading.
        ''' </summary>
        Public Property Precio_Rebajado_1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_1' in table 'LectorPrecio_TYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded like Precio_Rebajado_1. Its null test is IsPrecio_Rebajado_2Null.
        ''' </summary>
        Public Property Precio_Rebajado_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_2' in table 'LectorPrecio_TYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded like the other two Precio_Rebajado properties. Its null test is
        ''' IsPrecio_Rebajado_3Null.
        ''' </summary>
        Public Property Precio_Rebajado_3() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_3Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_3' in table 'LectorPrecio_TYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String getter without a DBNull guard, so a missing value throws InvalidCastException
        ''' rather than returning Nothing.
        ''' </summary>
        Public Property CodigoAlternativoTYC() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.CodigoAlternativoTYCColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.CodigoAlternativoTYCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer getter without a guard. The setter takes an Integer, so a Decimal such as 12.5
        ''' passed under Option Strict Off is rounded to 12 at the call.
        ''' </summary>
        Public Property CodigoAlternativoBDP() As Integer
            Get
                Return CType(Me(Me.tableLectorPrecio_TYC.CodigoAlternativoBDPColumn), Integer)
            End Get
            Set
                Me(Me.tableLectorPrecio_TYC.CodigoAlternativoBDPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the column for DBNull without casting, so it never throws for an attached,
        ''' non-deleted row.
        ''' </summary>
        Public Function IsDescripcionD1Null() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TYC.DescripcionD1Column)
        End Function

        ''' <summary>
        ''' Stores DBNull. Afterwards IsDescripcionD1Null is True, and the DescripcionD1 getter
        ''' throws until a new value is written.
        ''' </summary>
        Public Sub SetDescripcionD1Null()
            Me(Me.tableLectorPrecio_TYC.DescripcionD1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DescripcionD2, to call before its guarded getter.
        ''' </summary>
        Public Function IsDescripcionD2Null() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TYC.DescripcionD2Column)
        End Function

        ''' <summary>
        ''' Puts DescripcionD2 back to DBNull.
        ''' </summary>
        Public Sub SetDescripcionD2Null()
            Me(Me.tableLectorPrecio_TYC.DescripcionD2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DescripcionD3.
        ''' </summary>
        Public Function IsDescripcionD3Null() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TYC.DescripcionD3Column)
        End Function

        ''' <summary>
        ''' Puts DescripcionD3 back to DBNull.
        ''' </summary>
        Public Sub SetDescripcionD3Null()
            Me(Me.tableLectorPrecio_TYC.DescripcionD3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Precio_Rebajado_1. A value of 0 is not null, so a zero price returns False
        ''' here.
        ''' </summary>
        Public Function IsPrecio_Rebajado_1Null() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TYC.Precio_Rebajado_1Column)
        End Function

        ''' <summary>
        ''' Writes DBNull, which is distinct from 0. Use it to mark the price as absent rather than
        ''' free.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_1Null()
            Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Precio_Rebajado_2.
        ''' </summary>
        Public Function IsPrecio_Rebajado_2Null() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TYC.Precio_Rebajado_2Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_2 to DBNull.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_2Null()
            Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Precio_Rebajado_3.
        ''' </summary>
        Public Function IsPrecio_Rebajado_3Null() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TYC.Precio_Rebajado_3Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_3 to DBNull.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_3Null()
            Me(Me.tableLectorPrecio_TYC.Precio_Rebajado_3Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Handler signature for typed TYC row events; sender is the table.
    ''' </summary>
    Public Delegate Sub LectorPrecio_TYCRowChangeEventHandler(ByVal sender As Object, ByVal e As LectorPrecio_TYCRowChangeEvent)

    ''' <summary>
    ''' Immutable pair of row and action passed to typed TYC handlers.
    ''' </summary>
    Public Class LectorPrecio_TYCRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As LectorPrecio_TYCRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values once; the ReadOnly fields cannot be changed afterwards.
        ''' </summary>
        Public Sub New(ByVal row As LectorPrecio_TYCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LectorPrecio_TYCRow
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

    Partial Public Class LectorPrecio_TipoPrecioDataTable


        ''' <summary>
        ''' Names the table, then builds five columns inside BeginInit/EndInit. The only rule it
        ''' adds is that Cod_Terminal is required.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "LectorPrecio_TipoPrecio"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column object behind the row's Cod_Terminal, the one column in this table that must hold
        ''' a value.
        ''' </summary>
        Public ReadOnly Property Cod_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Terminal
            End Get
        End Property

        ''' <summary>
        ''' Column object behind the nullable Fecha property.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Turno_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno_Activo
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Perfil_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_Plus
            End Get
        End Property

        ''' <summary>
        ''' Counts all entries in Rows, including rows marked Deleted until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access with a cast. An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As LectorPrecio_TipoPrecioRow
            Get
                Return CType(Me.Rows(index), LectorPrecio_TipoPrecioRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events raised by the On... overrides further down, after the matching base
        ''' events.
        ''' </summary>
        Public Event LectorPrecio_TipoPrecioRowChanging As LectorPrecio_TipoPrecioRowChangeEventHandler

        Public Event LectorPrecio_TipoPrecioRowChanged As LectorPrecio_TipoPrecioRowChangeEventHandler

        Public Event LectorPrecio_TipoPrecioRowDeleting As LectorPrecio_TipoPrecioRowChangeEventHandler

        Public Event LectorPrecio_TipoPrecioRowDeleted As LectorPrecio_TipoPrecioRowChangeEventHandler

        ''' <summary>
        ''' Lets Clone and Copy produce typed TipoPrecio tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LectorPrecio_TipoPrecioDataTable()
        End Function

        ''' <summary>
        ''' Looks up the five column fields again by name. A name with no matching column leaves its
        ''' field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCod_Terminal = MyBase.Columns("Cod_Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTurno_Activo = MyBase.Columns("Turno_Activo")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnPerfil_Plus = MyBase.Columns("Perfil_Plus")
        End Sub

        ''' <summary>
        ''' Cod_Terminal and Perfil_Plus are Decimal, Fecha is Date, and Turno_Activo and
        ''' Tipo_Precio are Short.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCod_Terminal = New Global.System.Data.DataColumn("Cod_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Terminal)
            ' Stored as a full Date with its time of day, so comparing with Date.Today treats
            ' 10:00 on the same day as later than Today.
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTurno_Activo = New Global.System.Data.DataColumn("Turno_Activo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno_Activo)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnPerfil_Plus = New Global.System.Data.DataColumn("Perfil_Plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil_Plus)
            ' Only Cod_Terminal is required, and no constraint is added. Without a primary key,
            ' several rows may share a terminal and Rows.Find would throw
            ' MissingPrimaryKeyException, so lookups must use Select or a loop.
            Me.columnCod_Terminal.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. Cod_Terminal has to be set before
        ''' Rows.Add succeeds.
        ''' </summary>
        Public Function NewLectorPrecio_TipoPrecioRow() As LectorPrecio_TipoPrecioRow
            Return CType(Me.NewRow, LectorPrecio_TipoPrecioRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a LectorPrecio_TipoPrecioRow, which the casts in Item
        ''' and the events rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LectorPrecio_TipoPrecioRow(builder)
        End Function

        ''' <summary>
        ''' Reports the concrete row type to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LectorPrecio_TipoPrecioRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then typed handlers, both with the same DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LectorPrecio_TipoPrecioRowChanged(Me, New LectorPrecio_TipoPrecioRowChangeEvent(CType(e.Row, LectorPrecio_TipoPrecioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the pending change is applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LectorPrecio_TipoPrecioRowChanging(Me, New LectorPrecio_TipoPrecioRowChangeEvent(CType(e.Row, LectorPrecio_TipoPrecioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked Deleted, when its current values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LectorPrecio_TipoPrecioRowDeleted(Me, New LectorPrecio_TipoPrecioRowChangeEvent(CType(e.Row, LectorPrecio_TipoPrecioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row about to be deleted can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LectorPrecio_TipoPrecioRowDeleting(Me, New LectorPrecio_TipoPrecioRowChangeEvent(CType(e.Row, LectorPrecio_TipoPrecioRow), e.Action))
        End Sub
    End Class

    Partial Public Class LectorPrecio_TipoPrecioRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table cached by the constructor below.
        ''' </summary>
        Private tableLectorPrecio_TipoPrecio As LectorPrecio_TipoPrecioDataTable

        ''' <summary>
        ''' The row is reached only through the table's row builder, which attaches it before the
        ''' cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLectorPrecio_TipoPrecio = CType(Me.Table, LectorPrecio_TipoPrecioDataTable)
        End Sub

        ''' <summary>
        ''' Unguarded because the column is required. On a detached row that was never assigned,
        ''' reading it throws InvalidCastException.
        ''' </summary>
        Public Property Cod_Terminal() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_TipoPrecio.Cod_TerminalColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_TipoPrecio.Cod_TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull Fecha becomes StrongTypingException naming the column. IsFechaNull avoids it.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TipoPrecio.FechaColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'LectorPrecio_TipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TipoPrecio.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Short guarded like Fecha. Its null test is IsTurno_ActivoNull.
        ''' </summary>
        Public Property Turno_Activo() As Short
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TipoPrecio.Turno_ActivoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno_Activo' in table 'LectorPrecio_TipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TipoPrecio.Turno_ActivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Short. The getter throws StrongTypingException when no price type is stored, so
        ''' test IsTipo_PrecioNull first.
        ''' </summary>
        Public Property Tipo_Precio() As Short
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TipoPrecio.Tipo_PrecioColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'LectorPrecio_TipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TipoPrecio.Tipo_PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Decimal guarded the same way. Its null test is IsPerfil_PlusNull.
        ''' </summary>
        Public Property Perfil_Plus() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TipoPrecio.Perfil_PlusColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_Plus' in table 'LectorPrecio_TipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TipoPrecio.Perfil_PlusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for Fecha, to call before the guarded getter.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TipoPrecio.FechaColumn)
        End Function

        ''' <summary>
        ''' Clears Fecha to DBNull.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableLectorPrecio_TipoPrecio.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Turno_Activo.
        ''' </summary>
        Public Function IsTurno_ActivoNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TipoPrecio.Turno_ActivoColumn)
        End Function

        ''' <summary>
        ''' Clears Turno_Activo to DBNull.
        ''' </summary>
        Public Sub SetTurno_ActivoNull()
            Me(Me.tableLectorPrecio_TipoPrecio.Turno_ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Tipo_Precio. A stored 0 is a value, so the test returns False for it.
        ''' </summary>
        Public Function IsTipo_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TipoPrecio.Tipo_PrecioColumn)
        End Function

        ''' <summary>
        ''' Clears Tipo_Precio to DBNull.
        ''' </summary>
        Public Sub SetTipo_PrecioNull()
            Me(Me.tableLectorPrecio_TipoPrecio.Tipo_PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Perfil_Plus.
        ''' </summary>
        Public Function IsPerfil_PlusNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TipoPrecio.Perfil_PlusColumn)
        End Function

        ''' <summary>
        ''' Clears Perfil_Plus to DBNull.
        ''' </summary>
        Public Sub SetPerfil_PlusNull()
            Me(Me.tableLectorPrecio_TipoPrecio.Perfil_PlusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Handler signature for typed TipoPrecio row events.
    ''' </summary>
    Public Delegate Sub LectorPrecio_TipoPrecioRowChangeEventHandler(ByVal sender As Object, ByVal e As LectorPrecio_TipoPrecioRowChangeEvent)

    ''' <summary>
    ''' Immutable event data for TipoPrecio rows, set once in the constructor.
    ''' </summary>
    Public Class LectorPrecio_TipoPrecioRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As LectorPrecio_TipoPrecioRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LectorPrecio_TipoPrecioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LectorPrecio_TipoPrecioRow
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

    Partial Public Class LectorPrecio_ArticulosDataTable

        ''' <summary>
        ''' Forty-seven column fields, each reached by a ...Column property below and bound again by
        ''' name in InitVars. The row class reads and writes only through them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnTipo_Envase_Unidad As Global.System.Data.DataColumn
        Private columnProporcion_Ud_Superior As Global.System.Data.DataColumn
        Private columnPrecio_Venta_Ud_Superior As Global.System.Data.DataColumn
        Private columnDescripcion_Display As Global.System.Data.DataColumn
        Private columnDescripcion_Ticket As Global.System.Data.DataColumn
        Private columnPVP1 As Global.System.Data.DataColumn
        Private columnPVP2 As Global.System.Data.DataColumn
        Private columnPVP3 As Global.System.Data.DataColumn
        Private columnPVP4 As Global.System.Data.DataColumn
        Private columnPVP5 As Global.System.Data.DataColumn
        Private columnEs_Peso As Global.System.Data.DataColumn
        Private columnEs_Articulo_Con_Puntos As Global.System.Data.DataColumn
        Private columnPuntos_Extra As Global.System.Data.DataColumn
        Private columnFecha_Inicial_Oferta As Global.System.Data.DataColumn
        Private columnFecha_Final_Oferta As Global.System.Data.DataColumn
        Private columnTipo_Oferta_Activa As Global.System.Data.DataColumn
        Private columnOferta1_Precio As Global.System.Data.DataColumn
        Private columnOferta1_Dto As Global.System.Data.DataColumn
        Private columnOferta2_Cada_x_Uds As Global.System.Data.DataColumn
        Private columnOferta2_x_Uds_Regalo As Global.System.Data.DataColumn
        Private columnOferta2_Plu_Regalo As Global.System.Data.DataColumn
        Private columnOferta2_Descrip_Regalo As Global.System.Data.DataColumn
        Private columnOferta3_Primeras_x_Uds As Global.System.Data.DataColumn
        Private columnOferta3_TipoPrecio_Primeras As Global.System.Data.DataColumn
        Private columnOferta3_Precio_Primeras As Global.System.Data.DataColumn
        Private columnOferta3_Siguientes_x_Uds As Global.System.Data.DataColumn
        Private columnOferta3_Precio_Siguientes As Global.System.Data.DataColumn
        Private columnOferta4_Cada_x_Uds As Global.System.Data.DataColumn
        Private columnOferta4_Precio As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_1 As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_2 As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_3 As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_1 As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_2 As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_3 As Global.System.Data.DataColumn
        Private columnArticulo_ConRebajas As Global.System.Data.DataColumn
        Private columnAplicar_Precio_PorTyc As Global.System.Data.DataColumn
        Private columnEs_Vendible As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table, then builds its schema inside BeginInit/EndInit, as the other tables
        ''' do.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "LectorPrecio_Articulos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column object behind Codigo, the value FindByCodigo passes to Rows.Find.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Column object behind the row's Tipo_Envase_Unidad string.
        ''' </summary>
        Public ReadOnly Property Tipo_Envase_UnidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Envase_Unidad
            End Get
        End Property

        Public ReadOnly Property Proporcion_Ud_SuperiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProporcion_Ud_Superior
            End Get
        End Property

        Public ReadOnly Property Precio_Venta_Ud_SuperiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Venta_Ud_Superior
            End Get
        End Property

        Public ReadOnly Property Descripcion_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Display
            End Get
        End Property

        Public ReadOnly Property Descripcion_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ticket
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        ''' <summary>
        ''' Column object behind the Boolean Es_Peso.
        ''' </summary>
        Public ReadOnly Property Es_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Peso
            End Get
        End Property

        Public ReadOnly Property Es_Articulo_Con_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Articulo_Con_Puntos
            End Get
        End Property

        Public ReadOnly Property Puntos_ExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Extra
            End Get
        End Property

        ''' <summary>
        ''' Column object behind Fecha_Inicial_Oferta. Fecha_Final_Oferta has its own accessor
        ''' below.
        ''' </summary>
        Public ReadOnly Property Fecha_Inicial_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial_Oferta
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Oferta
            End Get
        End Property

        ''' <summary>
        ''' Column object behind Tipo_Oferta_Activa, which the row reads as Decimal.
        ''' </summary>
        Public ReadOnly Property Tipo_Oferta_ActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Activa
            End Get
        End Property

        Public ReadOnly Property Oferta1_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Precio
            End Get
        End Property

        Public ReadOnly Property Oferta1_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Dto
            End Get
        End Property

        Public ReadOnly Property Oferta2_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta2_x_Uds_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_x_Uds_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Plu_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Plu_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Descrip_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Descrip_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta3_Primeras_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Primeras_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_TipoPrecio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_TipoPrecio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Siguientes_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Siguientes_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_SiguientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Siguientes
            End Get
        End Property

        Public ReadOnly Property Oferta4_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta4_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Precio
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3
            End Get
        End Property

        ''' <summary>
        ''' Column object behind the Boolean Articulo_TyC.
        ''' </summary>
        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        Public ReadOnly Property Activar_DefinicionTyC_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_1
            End Get
        End Property

        Public ReadOnly Property Activar_DefinicionTyC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_2
            End Get
        End Property

        Public ReadOnly Property Activar_DefinicionTyC_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_3
            End Get
        End Property

        Public ReadOnly Property Nombre_DefinicionTyC_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_1
            End Get
        End Property

        Public ReadOnly Property Nombre_DefinicionTyC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_2
            End Get
        End Property

        Public ReadOnly Property Nombre_DefinicionTyC_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_3
            End Get
        End Property

        Public ReadOnly Property Articulo_ConRebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_ConRebajas
            End Get
        End Property

        Public ReadOnly Property Aplicar_Precio_PorTycColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio_PorTyc
            End Get
        End Property

        ''' <summary>
        ''' Column object behind Es_Vendible. ArticulosPerfil names its counterpart Vendible.
        ''' </summary>
        Public ReadOnly Property Es_VendibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Vendible
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional, casting access. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As LectorPrecio_ArticulosRow
            Get
                Return CType(Me.Rows(index), LectorPrecio_ArticulosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events for the Articulos table.
        ''' </summary>
        Public Event LectorPrecio_ArticulosRowChanging As LectorPrecio_ArticulosRowChangeEventHandler

        Public Event LectorPrecio_ArticulosRowChanged As LectorPrecio_ArticulosRowChangeEventHandler

        Public Event LectorPrecio_ArticulosRowDeleting As LectorPrecio_ArticulosRowChangeEventHandler

        Public Event LectorPrecio_ArticulosRowDeleted As LectorPrecio_ArticulosRowChangeEventHandler

        ''' <summary>
        ''' Rows.Find searches the table's primary key with the single value given and returns
        ''' Nothing when no row matches. It throws MissingPrimaryKeyException if the table has no
        ''' primary key, so it depends on Codigo being that key.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As LectorPrecio_ArticulosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}), LectorPrecio_ArticulosRow)
        End Function

        ''' <summary>
        ''' Lets Clone and Copy produce typed Articulos tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LectorPrecio_ArticulosDataTable()
        End Function

        ''' <summary>
        ''' Looks up all forty-seven column fields again by name. A name that does not match leaves
        ''' its field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipo_Envase_Unidad = MyBase.Columns("Tipo_Envase_Unidad")
            Me.columnProporcion_Ud_Superior = MyBase.Columns("Proporcion_Ud_Superior")
            Me.columnPrecio_Venta_Ud_Superior = MyBase.Columns("Precio_Venta_Ud_Superior")
            Me.columnDescripcion_Display = MyBase.Columns("Descripcion_Display")
            Me.columnDescripcion_Ticket = MyBase.Columns("Descripcion_Ticket")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnEs_Peso = MyBase.Columns("Es_Peso")
            Me.columnEs_Articulo_Con_Puntos = MyBase.Columns("Es_Articulo_Con_Puntos")
            Me.columnPuntos_Extra = MyBase.Columns("Puntos_Extra")
            Me.columnFecha_Inicial_Oferta = MyBase.Columns("Fecha_Inicial_Oferta")
            Me.columnFecha_Final_Oferta = MyBase.Columns("Fecha_Final_Oferta")
            Me.columnTipo_Oferta_Activa = MyBase.Columns("Tipo_Oferta_Activa")
            Me.columnOferta1_Precio = MyBase.Columns("Oferta1_Precio")
            Me.columnOferta1_Dto = MyBase.Columns("Oferta1_Dto")
            Me.columnOferta2_Cada_x_Uds = MyBase.Columns("Oferta2_Cada_x_Uds")
            Me.columnOferta2_x_Uds_Regalo = MyBase.Columns("Oferta2_x_Uds_Regalo")
            Me.columnOferta2_Plu_Regalo = MyBase.Columns("Oferta2_Plu_Regalo")
            Me.columnOferta2_Descrip_Regalo = MyBase.Columns("Oferta2_Descrip_Regalo")
            Me.columnOferta3_Primeras_x_Uds = MyBase.Columns("Oferta3_Primeras_x_Uds")
            Me.columnOferta3_TipoPrecio_Primeras = MyBase.Columns("Oferta3_TipoPrecio_Primeras")
            Me.columnOferta3_Precio_Primeras = MyBase.Columns("Oferta3_Precio_Primeras")
            Me.columnOferta3_Siguientes_x_Uds = MyBase.Columns("Oferta3_Siguientes_x_Uds")
            Me.columnOferta3_Precio_Siguientes = MyBase.Columns("Oferta3_Precio_Siguientes")
            Me.columnOferta4_Cada_x_Uds = MyBase.Columns("Oferta4_Cada_x_Uds")
            Me.columnOferta4_Precio = MyBase.Columns("Oferta4_Precio")
            Me.columnPrecio_Rebajas_1 = MyBase.Columns("Precio_Rebajas_1")
            Me.columnPrecio_Rebajas_2 = MyBase.Columns("Precio_Rebajas_2")
            Me.columnPrecio_Rebajas_3 = MyBase.Columns("Precio_Rebajas_3")
            Me.columnDto_Rebajas_1 = MyBase.Columns("Dto_Rebajas_1")
            Me.columnDto_Rebajas_2 = MyBase.Columns("Dto_Rebajas_2")
            Me.columnDto_Rebajas_3 = MyBase.Columns("Dto_Rebajas_3")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
            Me.columnActivar_DefinicionTyC_1 = MyBase.Columns("Activar_DefinicionTyC_1")
            Me.columnActivar_DefinicionTyC_2 = MyBase.Columns("Activar_DefinicionTyC_2")
            Me.columnActivar_DefinicionTyC_3 = MyBase.Columns("Activar_DefinicionTyC_3")
            Me.columnNombre_DefinicionTyC_1 = MyBase.Columns("Nombre_DefinicionTyC_1")
            Me.columnNombre_DefinicionTyC_2 = MyBase.Columns("Nombre_DefinicionTyC_2")
            Me.columnNombre_DefinicionTyC_3 = MyBase.Columns("Nombre_DefinicionTyC_3")
            Me.columnArticulo_ConRebajas = MyBase.Columns("Articulo_ConRebajas")
            Me.columnAplicar_Precio_PorTyc = MyBase.Columns("Aplicar_Precio_PorTyc")
            Me.columnEs_Vendible = MyBase.Columns("Es_Vendible")
        End Sub
    End Class

    Partial Public Class LectorPrecio_ArticulosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owning table for the Articulos row.
        ''' </summary>
        Private tableLectorPrecio_Articulos As LectorPrecio_ArticulosDataTable

        ''' <summary>
        ''' Only the Articulos table's row builder creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLectorPrecio_Articulos = CType(Me.Table, LectorPrecio_ArticulosDataTable)
        End Sub

        ''' <summary>
        ''' Unguarded Decimal getter: DBNull throws InvalidCastException.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.CodigoColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded String: CType from DBNull to String throws rather than returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.DescripcionColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded String, read as stored.
        ''' </summary>
        Public Property Tipo_Envase_Unidad() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Tipo_Envase_UnidadColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Tipo_Envase_UnidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. Its value is returned as stored, without being combined here with
        ''' Precio_Venta_Ud_Superior.
        ''' </summary>
        Public Property Proporcion_Ud_Superior() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Proporcion_Ud_SuperiorColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Proporcion_Ud_SuperiorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal read from its own column.
        ''' </summary>
        Public Property Precio_Venta_Ud_Superior() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Precio_Venta_Ud_SuperiorColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Precio_Venta_Ud_SuperiorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded String. It is a separate column from Descripcion and Descripcion_Ticket, so
        ''' the three can differ.
        ''' </summary>
        Public Property Descripcion_Display() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Descripcion_DisplayColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Descripcion_DisplayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded String, separate from Descripcion_Display.
        ''' </summary>
        Public Property Descripcion_Ticket() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Descripcion_TicketColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Descripcion_TicketColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. Decimal keeps amounts exact, so 12.345 is returned as 12.345 with no
        ''' binary rounding.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.PVP1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.PVP2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.PVP3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.PVP4Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.PVP5Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter without a guard: a DBNull flag throws InvalidCastException rather than
        ''' reading as False.
        ''' </summary>
        Public Property Es_Peso() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Es_PesoColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Es_PesoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean. ArticulosPerfil calls its counterpart Articulo_Con_Puntos, without
        ''' the Es_ prefix.
        ''' </summary>
        Public Property Es_Articulo_Con_Puntos() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Es_Articulo_Con_PuntosColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Es_Articulo_Con_PuntosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. ArticulosPerfil's counterpart is Puntos_Extras, with a plural name.
        ''' </summary>
        Public Property Puntos_Extra() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Puntos_ExtraColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Puntos_ExtraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returned as a full Date including time of day. A comparison with Date.Today counts 10:00
        ''' on the same day as after Today.
        ''' </summary>
        Public Property Fecha_Inicial_Oferta() As Date
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Fecha_Inicial_OfertaColumn), Date)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Fecha_Inicial_OfertaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Date. Like Fecha_Inicial_Oferta, DBNull throws InvalidCastException.
        ''' </summary>
        Public Property Fecha_Final_Oferta() As Date
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Fecha_Final_OfertaColumn), Date)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Fecha_Final_OfertaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Held as Decimal, so a Select Case on it compares Decimal values, where 2.0 equals 2.
        ''' </summary>
        Public Property Tipo_Oferta_Activa() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Tipo_Oferta_ActivaColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Tipo_Oferta_ActivaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal, read independently of Oferta1_Dto.
        ''' </summary>
        Public Property Oferta1_Precio() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta1_PrecioColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta1_PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal partner of Oferta1_Precio.
        ''' </summary>
        Public Property Oferta1_Dto() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta1_DtoColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta1_DtoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal, independent of Oferta2_x_Uds_Regalo.
        ''' </summary>
        Public Property Oferta2_Cada_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta2_Cada_x_UdsColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta2_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta2_x_Uds_Regalo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta2_x_Uds_RegaloColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta2_x_Uds_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as Decimal, not String, so leading zeros typed as text are not kept.
        ''' </summary>
        Public Property Oferta2_Plu_Regalo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta2_Plu_RegaloColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta2_Plu_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded String. A missing value throws InvalidCastException rather than returning an
        ''' empty string.
        ''' </summary>
        Public Property Oferta2_Descrip_Regalo() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta2_Descrip_RegaloColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta2_Descrip_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal, independent of Oferta3_Siguientes_x_Uds.
        ''' </summary>
        Public Property Oferta3_Primeras_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta3_Primeras_x_UdsColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta3_Primeras_x_UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal even though its name refers to a price type. TipoPrecio stores Tipo_Precio
        ''' as Short, so comparisons across the two convert between Decimal and Short.
        ''' </summary>
        Public Property Oferta3_TipoPrecio_Primeras() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta3_TipoPrecio_PrimerasColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta3_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal read from its own column.
        ''' </summary>
        Public Property Oferta3_Precio_Primeras() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta3_Precio_PrimerasColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta3_Precio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Siguientes_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta3_Siguientes_x_UdsColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta3_Siguientes_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Siguientes() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta3_Precio_SiguientesColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta3_Precio_SiguientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal, independent of Oferta4_Precio.
        ''' </summary>
        Public Property Oferta4_Cada_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta4_Cada_x_UdsColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta4_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta4_Precio() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Oferta4_PrecioColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Oferta4_PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. Articulos declares Precio_Rebajas_1 to 3 before Dto_Rebajas_1 to 3,
        ''' which differs from TYC's pairwise order, so positional copying between the two tables
        ''' misaligns.
        ''' </summary>
        Public Property Precio_Rebajas_1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Precio_Rebajas_1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Precio_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Precio_Rebajas_2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Precio_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Precio_Rebajas_3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Precio_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. It pairs by number with Precio_Rebajas_1.
        ''' </summary>
        Public Property Dto_Rebajas_1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Dto_Rebajas_1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Dto_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Dto_Rebajas_2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Dto_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Dto_Rebajas_3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Dto_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean flag. DBNull throws InvalidCastException.
        ''' </summary>
        Public Property Articulo_TyC() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Articulo_TyCColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Articulo_TyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean. The 1 to 3 flags are separate properties, each paired by number with
        ''' Nombre_DefinicionTyC_1 to 3.
        ''' </summary>
        Public Property Activar_DefinicionTyC_1() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Activar_DefinicionTyC_1Column), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Activar_DefinicionTyC_1Column) = value
            End Set
        End Property

        Public Property Activar_DefinicionTyC_2() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Activar_DefinicionTyC_2Column), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Activar_DefinicionTyC_2Column) = value
            End Set
        End Property

        Public Property Activar_DefinicionTyC_3() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Activar_DefinicionTyC_3Column), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Activar_DefinicionTyC_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded String returned as stored.
        ''' </summary>
        Public Property Nombre_DefinicionTyC_1() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Nombre_DefinicionTyC_1Column), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Nombre_DefinicionTyC_1Column) = value
            End Set
        End Property

        Public Property Nombre_DefinicionTyC_2() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Nombre_DefinicionTyC_2Column), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Nombre_DefinicionTyC_2Column) = value
            End Set
        End Property

        Public Property Nombre_DefinicionTyC_3() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Nombre_DefinicionTyC_3Column), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Nombre_DefinicionTyC_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean flag with the same name as ArticulosPerfil's counterpart.
        ''' </summary>
        Public Property Articulo_ConRebajas() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Articulo_ConRebajasColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Articulo_ConRebajasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean. ArticulosPerfil has a column with the same name.
        ''' </summary>
        Public Property Aplicar_Precio_PorTyc() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Aplicar_Precio_PorTycColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Aplicar_Precio_PorTycColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean. The matching ArticulosPerfil property is Vendible.
        ''' </summary>
        Public Property Es_Vendible() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_Articulos.Es_VendibleColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_Articulos.Es_VendibleColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for typed Articulos row events.
    ''' </summary>
    Public Delegate Sub LectorPrecio_ArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As LectorPrecio_ArticulosRowChangeEvent)

    ''' <summary>
    ''' Immutable event data for Articulos rows, fixed in the constructor.
    ''' </summary>
    Public Class LectorPrecio_ArticulosRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As LectorPrecio_ArticulosRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LectorPrecio_ArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LectorPrecio_ArticulosRow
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

    Partial Public Class LectorPrecio_ArticulosPerfilDataTable


        ''' <summary>
        ''' Column object behind the profile row's PVP5.
        ''' </summary>
        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        ''' <summary>
        ''' Column object behind Articulo_Con_Puntos, whose Articulos counterpart is named
        ''' Es_Articulo_Con_Puntos.
        ''' </summary>
        Public ReadOnly Property Articulo_Con_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Con_Puntos
            End Get
        End Property

        ''' <summary>
        ''' Column object behind Puntos_Extras, whose Articulos counterpart is Puntos_Extra.
        ''' </summary>
        Public ReadOnly Property Puntos_ExtrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Extras
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicial_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial_Oferta
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Oferta
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_ActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Activa
            End Get
        End Property

        Public ReadOnly Property Oferta1_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Precio
            End Get
        End Property

        Public ReadOnly Property Oferta1_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Dto
            End Get
        End Property

        Public ReadOnly Property Oferta2_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta2_x_Uds_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_x_Uds_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Plu_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Plu_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Descrip_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Descrip_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta3_Primeras_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Primeras_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_TipoPrecio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_TipoPrecio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Siguientes_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Siguientes_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_SiguientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Siguientes
            End Get
        End Property

        Public ReadOnly Property Oferta4_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta4_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Precio
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3
            End Get
        End Property

        Public ReadOnly Property Articulo_ConRebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_ConRebajas
            End Get
        End Property

        Public ReadOnly Property Aplicar_Precio_PorTycColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio_PorTyc
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, deleted ones included until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an out-of-range index throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As LectorPrecio_ArticulosPerfilRow
            Get
                Return CType(Me.Rows(index), LectorPrecio_ArticulosPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Lets Clone and Copy produce typed ArticulosPerfil tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LectorPrecio_ArticulosPerfilDataTable()
        End Function

        ''' <summary>
        ''' Looks up thirty-nine column fields again by name. Perfil, Linea, Vendible and
        ''' Cod_Articulo come first, then the article columns, whose names differ from Articulos in
        ''' several places.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnVendible = MyBase.Columns("Vendible")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Display = MyBase.Columns("Descripcion_Display")
            Me.columnDescripcion_Ticket = MyBase.Columns("Descripcion_Ticket")
            Me.columnEs_Peso = MyBase.Columns("Es_Peso")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnArticulo_Con_Puntos = MyBase.Columns("Articulo_Con_Puntos")
            Me.columnPuntos_Extras = MyBase.Columns("Puntos_Extras")
            Me.columnFecha_Inicial_Oferta = MyBase.Columns("Fecha_Inicial_Oferta")
            Me.columnFecha_Final_Oferta = MyBase.Columns("Fecha_Final_Oferta")
            Me.columnTipo_Oferta_Activa = MyBase.Columns("Tipo_Oferta_Activa")
            Me.columnOferta1_Precio = MyBase.Columns("Oferta1_Precio")
            Me.columnOferta1_Dto = MyBase.Columns("Oferta1_Dto")
            Me.columnOferta2_Cada_x_Uds = MyBase.Columns("Oferta2_Cada_x_Uds")
            Me.columnOferta2_x_Uds_Regalo = MyBase.Columns("Oferta2_x_Uds_Regalo")
            Me.columnOferta2_Plu_Regalo = MyBase.Columns("Oferta2_Plu_Regalo")
            Me.columnOferta2_Descrip_Regalo = MyBase.Columns("Oferta2_Descrip_Regalo")
            Me.columnOferta3_Primeras_x_Uds = MyBase.Columns("Oferta3_Primeras_x_Uds")
            Me.columnOferta3_TipoPrecio_Primeras = MyBase.Columns("Oferta3_TipoPrecio_Primeras")
            Me.columnOferta3_Precio_Primeras = MyBase.Columns("Oferta3_Precio_Primeras")
            Me.columnOferta3_Siguientes_x_Uds = MyBase.Columns("Oferta3_Siguientes_x_Uds")
            Me.columnOferta3_Precio_Siguientes = MyBase.Columns("Oferta3_Precio_Siguientes")
            Me.columnOferta4_Cada_x_Uds = MyBase.Columns("Oferta4_Cada_x_Uds")
            Me.columnOferta4_Precio = MyBase.Columns("Oferta4_Precio")
            Me.columnPrecio_Rebajas_1 = MyBase.Columns("Precio_Rebajas_1")
            Me.columnPrecio_Rebajas_2 = MyBase.Columns("Precio_Rebajas_2")
            Me.columnPrecio_Rebajas_3 = MyBase.Columns("Precio_Rebajas_3")
            Me.columnDto_Rebajas_1 = MyBase.Columns("Dto_Rebajas_1")
            Me.columnDto_Rebajas_2 = MyBase.Columns("Dto_Rebajas_2")
            Me.columnDto_Rebajas_3 = MyBase.Columns("Dto_Rebajas_3")
            Me.columnArticulo_ConRebajas = MyBase.Columns("Articulo_ConRebajas")
            Me.columnAplicar_Precio_PorTyc = MyBase.Columns("Aplicar_Precio_PorTyc")
        End Sub
    End Class

    Partial Public Class LectorPrecio_ArticulosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owning table for the profile row.
        ''' </summary>
        Private tableLectorPrecio_ArticulosPerfil As LectorPrecio_ArticulosPerfilDataTable

        ''' <summary>
        ''' Only the ArticulosPerfil table's row builder creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLectorPrecio_ArticulosPerfil = CType(Me.Table, LectorPrecio_ArticulosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Unguarded Decimal. A DBNull Perfil throws InvalidCastException.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.PerfilColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal read from the Linea column.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.LineaColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean. It plays the role that Es_Vendible has in Articulos, under a
        ''' different column name.
        ''' </summary>
        Public Property Vendible() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.VendibleColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.VendibleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The article code here is Cod_Articulo, not Codigo as in Articulos, so code moving values
        ''' between the tables must map the names.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Cod_ArticuloColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded String. DBNull throws rather than yielding Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.DescripcionColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.DescripcionColumn) = value
            End Set
        End Property

        Public Property Descripcion_Display() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Descripcion_DisplayColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Descripcion_DisplayColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ticket() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Descripcion_TicketColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Descripcion_TicketColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean, same name as in Articulos.
        ''' </summary>
        Public Property Es_Peso() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Es_PesoColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Es_PesoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal, one of five independent price properties.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.PVP1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.PVP2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.PVP3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.PVP4Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.PVP5Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean. Its name lacks the Es_ prefix used in Articulos.
        ''' </summary>
        Public Property Articulo_Con_Puntos() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Articulo_Con_PuntosColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Articulo_Con_PuntosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. Its name ends in s, unlike Puntos_Extra in Articulos.
        ''' </summary>
        Public Property Puntos_Extras() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Puntos_ExtrasColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Puntos_ExtrasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Full Date with time of day, read without a guard.
        ''' </summary>
        Public Property Fecha_Inicial_Oferta() As Date
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Fecha_Inicial_OfertaColumn), Date)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Fecha_Inicial_OfertaColumn) = value
            End Set
        End Property

        Public Property Fecha_Final_Oferta() As Date
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Fecha_Final_OfertaColumn), Date)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Fecha_Final_OfertaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal, so equality with a whole-number literal such as 3 compares as 3.0.
        ''' </summary>
        Public Property Tipo_Oferta_Activa() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Tipo_Oferta_ActivaColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Tipo_Oferta_ActivaColumn) = value
            End Set
        End Property

        Public Property Oferta1_Precio() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta1_PrecioColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta1_PrecioColumn) = value
            End Set
        End Property

        Public Property Oferta1_Dto() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta1_DtoColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta1_DtoColumn) = value
            End Set
        End Property

        Public Property Oferta2_Cada_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta2_Cada_x_UdsColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta2_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta2_x_Uds_Regalo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta2_x_Uds_RegaloColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta2_x_Uds_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta2_Plu_Regalo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta2_Plu_RegaloColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta2_Plu_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta2_Descrip_Regalo() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta2_Descrip_RegaloColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta2_Descrip_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta3_Primeras_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_Primeras_x_UdsColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_Primeras_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_TipoPrecio_Primeras() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_TipoPrecio_PrimerasColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Primeras() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_Precio_PrimerasColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_Precio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Siguientes_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_Siguientes_x_UdsColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_Siguientes_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Siguientes() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_Precio_SiguientesColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta3_Precio_SiguientesColumn) = value
            End Set
        End Property

        Public Property Oferta4_Cada_x_Uds() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta4_Cada_x_UdsColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta4_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta4_Precio() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta4_PrecioColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Oferta4_PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. The Precio_Rebajas and Dto_Rebajas properties follow the same order
        ''' as in Articulos.
        ''' </summary>
        Public Property Precio_Rebajas_1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Precio_Rebajas_1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Precio_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Precio_Rebajas_2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Precio_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Precio_Rebajas_3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Precio_Rebajas_3Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_1() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Dto_Rebajas_1Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Dto_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_2() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Dto_Rebajas_2Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Dto_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_3() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Dto_Rebajas_3Column), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Dto_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean flag.
        ''' </summary>
        Public Property Articulo_ConRebajas() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Articulo_ConRebajasColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Articulo_ConRebajasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean, same name as in Articulos.
        ''' </summary>
        Public Property Aplicar_Precio_PorTyc() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_ArticulosPerfil.Aplicar_Precio_PorTycColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_ArticulosPerfil.Aplicar_Precio_PorTycColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for typed ArticulosPerfil row events.
    ''' </summary>
    Public Delegate Sub LectorPrecio_ArticulosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As LectorPrecio_ArticulosPerfilRowChangeEvent)

    ''' <summary>
    ''' Immutable event data for profile rows.
    ''' </summary>
    Public Class LectorPrecio_ArticulosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As LectorPrecio_ArticulosPerfilRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LectorPrecio_ArticulosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LectorPrecio_ArticulosPerfilRow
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

    Partial Public Class LectorPrecio_TemporadasRebajasDataTable


        ''' <summary>
        ''' Typed deletion event, raised from OnRowDeleted once the row is marked Deleted.
        ''' </summary>
        Public Event LectorPrecio_TemporadasRebajasRowDeleted As LectorPrecio_TemporadasRebajasRowChangeEventHandler

        ''' <summary>
        ''' Lets Clone and Copy produce typed TemporadasRebajas tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LectorPrecio_TemporadasRebajasDataTable()
        End Function

        ''' <summary>
        ''' Looks up the three column fields again by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnRebajas_Activas = MyBase.Columns("Rebajas_Activas")
            Me.columnTodas_Las_Temporadas = MyBase.Columns("Todas_Las_Temporadas")
        End Sub

        ''' <summary>
        ''' Builds three columns and adds no constraint. With no primary key, several rows may carry
        ''' the same Cod_Articulo, and Rows.Find would throw MissingPrimaryKeyException.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            ' Rebajas_Activas is a Short column and is left nullable.
            Me.columnRebajas_Activas = New Global.System.Data.DataColumn("Rebajas_Activas", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebajas_Activas)
            ' Todas_Las_Temporadas is a Boolean column.
            Me.columnTodas_Las_Temporadas = New Global.System.Data.DataColumn("Todas_Las_Temporadas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodas_Las_Temporadas)
            ' The only required column. A new row starts with it as DBNull, so Rows.Add fails
            ' until it is set, even if the other two are left empty.
            Me.columnTodas_Las_Temporadas.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row with all three columns DBNull.
        ''' </summary>
        Public Function NewLectorPrecio_TemporadasRebajasRow() As LectorPrecio_TemporadasRebajasRow
            Return CType(Me.NewRow, LectorPrecio_TemporadasRebajasRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a LectorPrecio_TemporadasRebajasRow, which the typed
        ''' casts depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LectorPrecio_TemporadasRebajasRow(builder)
        End Function

        ''' <summary>
        ''' Reports the concrete row type to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LectorPrecio_TemporadasRebajasRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed RowChanged event with the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LectorPrecio_TemporadasRebajasRowChanged(Me, New LectorPrecio_TemporadasRebajasRowChangeEvent(CType(e.Row, LectorPrecio_TemporadasRebajasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the pending change takes effect.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LectorPrecio_TemporadasRebajasRowChanging(Me, New LectorPrecio_TemporadasRebajasRowChangeEvent(CType(e.Row, LectorPrecio_TemporadasRebajasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LectorPrecio_TemporadasRebajasRowDeleted(Me, New LectorPrecio_TemporadasRebajasRowChangeEvent(CType(e.Row, LectorPrecio_TemporadasRebajasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row about to be deleted is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LectorPrecio_TemporadasRebajasRowDeleting(Me, New LectorPrecio_TemporadasRebajasRowChangeEvent(CType(e.Row, LectorPrecio_TemporadasRebajasRow), e.Action))
        End Sub
    End Class

    Partial Public Class LectorPrecio_TemporadasRebajasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owning table for the season row.
        ''' </summary>
        Private tableLectorPrecio_TemporadasRebajas As LectorPrecio_TemporadasRebajasDataTable

        ''' <summary>
        ''' Only the TemporadasRebajas table's row builder creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLectorPrecio_TemporadasRebajas = CType(Me.Table, LectorPrecio_TemporadasRebajasDataTable)
        End Sub

        ''' <summary>
        ''' Cod_Articulo may be DBNull here, so DBNull is rethrown as StrongTypingException. Test
        ''' IsCod_ArticuloNull first.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TemporadasRebajas.Cod_ArticuloColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'LectorPrecio_TemporadasRebajas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TemporadasRebajas.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded nullable Short. Test IsRebajas_ActivasNull before reading.
        ''' </summary>
        Public Property Rebajas_Activas() As Short
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_TemporadasRebajas.Rebajas_ActivasColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rebajas_Activas' in table 'LectorPrecio_TemporadasRebajas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_TemporadasRebajas.Rebajas_ActivasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded because the column is required. On a detached row never assigned, reading it
        ''' throws InvalidCastException.
        ''' </summary>
        Public Property Todas_Las_Temporadas() As Boolean
            Get
                Return CType(Me(Me.tableLectorPrecio_TemporadasRebajas.Todas_Las_TemporadasColumn), Boolean)
            End Get
            Set
                Me(Me.tableLectorPrecio_TemporadasRebajas.Todas_Las_TemporadasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for Cod_Articulo, to call before its guarded getter.
        ''' </summary>
        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TemporadasRebajas.Cod_ArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Cod_Articulo to DBNull.
        ''' </summary>
        Public Sub SetCod_ArticuloNull()
            Me(Me.tableLectorPrecio_TemporadasRebajas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Rebajas_Activas. A stored 0 is a value, so the test returns False for it.
        ''' </summary>
        Public Function IsRebajas_ActivasNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_TemporadasRebajas.Rebajas_ActivasColumn)
        End Function

        ''' <summary>
        ''' Clears Rebajas_Activas to DBNull.
        ''' </summary>
        Public Sub SetRebajas_ActivasNull()
            Me(Me.tableLectorPrecio_TemporadasRebajas.Rebajas_ActivasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Handler signature for typed TemporadasRebajas row events.
    ''' </summary>
    Public Delegate Sub LectorPrecio_TemporadasRebajasRowChangeEventHandler(ByVal sender As Object, ByVal e As LectorPrecio_TemporadasRebajasRowChangeEvent)

    ''' <summary>
    ''' Immutable event data for season rows.
    ''' </summary>
    Public Class LectorPrecio_TemporadasRebajasRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As LectorPrecio_TemporadasRebajasRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LectorPrecio_TemporadasRebajasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LectorPrecio_TemporadasRebajasRow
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

    Partial Public Class LectorPrecio_AlternativoDataTable
        Inherits Global.System.Data.TypedTableBase(Of LectorPrecio_AlternativoRow)

        ''' <summary>
        ''' Three column fields, set in InitClass and again by name in InitVars.
        ''' </summary>
        Private columnCodigo_Alternativo As Global.System.Data.DataColumn
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table, then builds its three columns and key inside BeginInit/EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "LectorPrecio_Alternativo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column object behind Codigo_Alternativo, the table's key.
        ''' </summary>
        Public ReadOnly Property Codigo_AlternativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Alternativo
            End Get
        End Property

        ''' <summary>
        ''' Column object behind the Decimal Codigo.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' Column object behind the Decimal Unidades.
        ''' </summary>
        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, deleted ones included until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional, casting access. An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As LectorPrecio_AlternativoRow
            Get
                Return CType(Me.Rows(index), LectorPrecio_AlternativoRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events for the Alternativo table.
        ''' </summary>
        Public Event LectorPrecio_AlternativoRowChanging As LectorPrecio_AlternativoRowChangeEventHandler

        Public Event LectorPrecio_AlternativoRowChanged As LectorPrecio_AlternativoRowChangeEventHandler

        Public Event LectorPrecio_AlternativoRowDeleting As LectorPrecio_AlternativoRowChangeEventHandler

        Public Event LectorPrecio_AlternativoRowDeleted As LectorPrecio_AlternativoRowChangeEventHandler

        ''' <summary>
        ''' Lets Clone and Copy produce typed Alternativo tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LectorPrecio_AlternativoDataTable()
        End Function

        ''' <summary>
        ''' Looks up the three column fields again by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo_Alternativo = MyBase.Columns("Codigo_Alternativo")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnUnidades = MyBase.Columns("Unidades")
        End Sub

        ''' <summary>
        ''' Codigo_Alternativo is String, while Codigo and Unidades are Decimal.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo_Alternativo = New Global.System.Data.DataColumn("Codigo_Alternativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Alternativo)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            ' The string column becomes the primary key. Comparison follows the table's
            ' CaseSensitive setting, which defaults to False, so "ab12" and "AB12" count as the
            ' same key: the second add raises ConstraintException, and Rows.Find("ab12") returns
            ' the "AB12" row.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo_Alternativo}, true))
            ' All three columns are required, which is why the row class has no null helpers and
            ' no guarded getters.
            Me.columnCodigo_Alternativo.AllowDBNull = false
            Me.columnCodigo.AllowDBNull = false
            Me.columnUnidades.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row. All three values must be set before Rows.Add, because each
        ''' column forbids DBNull.
        ''' </summary>
        Public Function NewLectorPrecio_AlternativoRow() As LectorPrecio_AlternativoRow
            Return CType(Me.NewRow, LectorPrecio_AlternativoRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a LectorPrecio_AlternativoRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LectorPrecio_AlternativoRow(builder)
        End Function

        ''' <summary>
        ''' Reports the concrete row type to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LectorPrecio_AlternativoRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed RowChanged event with the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LectorPrecio_AlternativoRowChanged(Me, New LectorPrecio_AlternativoRowChangeEvent(CType(e.Row, LectorPrecio_AlternativoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the pending change is applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LectorPrecio_AlternativoRowChanging(Me, New LectorPrecio_AlternativoRowChangeEvent(CType(e.Row, LectorPrecio_AlternativoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LectorPrecio_AlternativoRowDeleted(Me, New LectorPrecio_AlternativoRowChangeEvent(CType(e.Row, LectorPrecio_AlternativoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row about to be deleted can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LectorPrecio_AlternativoRowDeleting(Me, New LectorPrecio_AlternativoRowChangeEvent(CType(e.Row, LectorPrecio_AlternativoRow), e.Action))
        End Sub
    End Class

    Partial Public Class LectorPrecio_AlternativoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owning table for the Alternativo row.
        ''' </summary>
        Private tableLectorPrecio_Alternativo As LectorPrecio_AlternativoDataTable

        ''' <summary>
        ''' Only the Alternativo table's row builder creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLectorPrecio_Alternativo = CType(Me.Table, LectorPrecio_AlternativoDataTable)
        End Sub

        ''' <summary>
        ''' Unguarded String key. Changing it on an attached row is checked against the unique
        ''' constraint, so a value already used by another row raises ConstraintException.
        ''' </summary>
        Public Property Codigo_Alternativo() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Alternativo.Codigo_AlternativoColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Alternativo.Codigo_AlternativoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal. Several rows may share the same Codigo, because only
        ''' Codigo_Alternativo is unique.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Alternativo.CodigoColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Alternativo.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal, returned as stored.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Alternativo.UnidadesColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Alternativo.UnidadesColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for typed Alternativo row events.
    ''' </summary>
    Public Delegate Sub LectorPrecio_AlternativoRowChangeEventHandler(ByVal sender As Object, ByVal e As LectorPrecio_AlternativoRowChangeEvent)

    ''' <summary>
    ''' Immutable event data for Alternativo rows, fixed in the constructor.
    ''' </summary>
    Public Class LectorPrecio_AlternativoRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As LectorPrecio_AlternativoRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LectorPrecio_AlternativoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LectorPrecio_AlternativoRow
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
