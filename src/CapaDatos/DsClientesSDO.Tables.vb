Option Strict Off
Option Explicit On

' Typed DataSet DsClientesSDO: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsClientesSDO

    Private tableTpv_ClientesSD As Tpv_ClientesSDDataTable

    Private tableClientes_SDO As Clientes_SDODataTable

    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass assigns that same value again, and Clone copies it onto the new instance so a
    ''' clone serializes the same way as its source.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema inside a BeginInit/EndInit bracket so both tables are added as one
    ''' initialization step, and only then attaches SchemaChanged. Because the handler is attached
    ''' after InitClass, the two adds made there never reach it. Later adds are ignored too, since
    ''' the handler reacts only to removals.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both the Tables and the Relations collection. Removing a
        ' relation therefore also runs InitVars, which is harmless because InitVars only re-reads
        ' both tables by their fixed names.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables, so it is only as
    ''' current as the last InitClass or InitVars. Browsable(false) keeps it off the property grid,
    ''' and the Content setting makes designer serialization walk into the table instead of
    ''' assigning it.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tpv_ClientesSD() As Tpv_ClientesSDDataTable
        Get
            Return Me.tableTpv_ClientesSD
        End Get
    End Property

    ''' <summary>
    ''' Like Tpv_ClientesSD, this returns the field cached by InitClass or InitVars. A removal of
    ''' the table named "Clientes_SDO" shows up here only after the SchemaChanged handler has run
    ''' InitVars.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clientes_SDO() As Clientes_SDODataTable
        Get
            Return Me.tableClientes_SDO
        End Get
    End Property

    ''' <summary>
    ''' Plain get and set over _schemaSerializationMode; the base DataSet reads this override when
    ''' it serializes, so the value chosen here decides whether the schema travels with the data.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base property but hands back the very same MyBase.Tables collection, so adds and
    ''' removals made through it still fire the CollectionChanged handler wired in New.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Returns the same MyBase.Relations collection that New subscribed to; removing a relation
    ''' through it runs SchemaChanged and therefore InitVars.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Override the base DataSet can call to lay out the typed schema. It runs InitClass inside
    ''' BeginInit/EndInit just as New does, but it does not attach SchemaChanged itself.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' MyBase.Clone copies the schema into a fresh instance, and the CType relies on that instance
    ''' being a DsClientesSDO. InitVars then rebinds the clone's cached fields to the tables in the
    ''' clone's own Tables collection, found by name, so its typed properties never point back at
    ''' this instance's tables. The serialization mode is copied explicitly from this instance.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsClientesSDO = CType(MyBase.Clone,DsClientesSDO)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Convenience overload that passes initTable = True, so both the dataset-level table fields
    ''' and each table's own cached column fields are refreshed. SchemaChanged and Clone both use
    ''' this form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks each table up by its fixed name and casts it to the typed class. A missing table
    ''' yields Nothing, which the Is Nothing checks skip, leaving the field Nothing as well. A table
    ''' of that name that is a plain DataTable would make the CType throw. With initTable False only
    ''' the two fields here are refreshed, and the tables' column fields stay as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTpv_ClientesSD = CType(MyBase.Tables("Tpv_ClientesSD"),Tpv_ClientesSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTpv_ClientesSD) Is Nothing) Then
                Me.tableTpv_ClientesSD.InitVars
            End If
        End If
        ' The second table is handled after the first; if the Tpv_ClientesSD cast throws, this
        ' field keeps its previous value.
        Me.tableClientes_SDO = CType(MyBase.Tables("Clientes_SDO"),Clientes_SDODataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes_SDO) Is Nothing) Then
                Me.tableClientes_SDO.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-level identity used when reading and writing XML (name, empty prefix,
    ''' namespace) and turns on constraint checking. It then creates and registers each typed table,
    ''' assigning each field before Tables.Add so the cached reference and the collection entry are
    ''' the same object from the start. Both table constructors run their own InitClass, so each
    ''' table has its columns before it joins the set.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsClientesSDO"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsClientesSDO.xsd"
        ' With EnforceConstraints True, any unique or foreign-key constraint on the tables is
        ' checked as rows are added or changed, and a violation throws at that point instead of
        ' being deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTpv_ClientesSD = New Tpv_ClientesSDDataTable()
        MyBase.Tables.Add(Me.tableTpv_ClientesSD)
        Me.tableClientes_SDO = New Clientes_SDODataTable()
        MyBase.Tables.Add(Me.tableClientes_SDO)
    End Sub

    ''' <summary>
    ''' Reacts only to Remove actions on the Tables or Relations collection; Add and Refresh
    ''' notifications pass through untouched. For example, Tables.Remove("Clientes_SDO") ends up
    ''' here, InitVars finds no table by that name, and the Clientes_SDO property then returns
    ''' Nothing rather than the detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Typed delegate whose argument carries a Tpv_ClientesSDRow, so handlers can read typed
    ''' columns without casting a plain DataRow.
    ''' </summary>
    Public Delegate Sub Tpv_ClientesSDRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_ClientesSDRowChangeEvent)

    ''' <summary>
    ''' Typed delegate for the row events that the Clientes_SDODataTable overrides raise, each with
    ''' a freshly built Clientes_SDORowChangeEvent.
    ''' </summary>
    Public Delegate Sub Clientes_SDORowChangeEventHandler(ByVal sender As Object, ByVal e As Clientes_SDORowChangeEvent)

    Partial Public Class Tpv_ClientesSDDataTable

        ''' <summary>
        ''' Assigns the fixed name "Tpv_ClientesSD" first, which is the key InitVars later uses to
        ''' find this table again. It then builds the columns inside a BeginInit/EndInit bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_ClientesSD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table without building any columns.
        ''' CaseSensitive, Locale and Namespace are copied only when the source overrides its
        ''' dataset's value, so a source that merely inherits them leaves this table inheriting too.
        ''' The source must belong to a DataSet, because table.DataSet is read on every branch.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name through ToString. A source table using es-ES inside a
            ' dataset using en-US gets es-ES copied; equal names leave Locale untouched.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix and MinimumCapacity are copied whether or
            ' not they differ from the dataset's.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Column accessors hand out cached DataColumn fields. The typed row properties index cells
        ''' through them, which avoids a lookup by column name on each read or write.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Codigo_Calle_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle_Envio
            End Get
        End Property

        Public ReadOnly Property Direccion_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Envio
            End Get
        End Property

        Public ReadOnly Property Numero_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Envio
            End Get
        End Property

        Public ReadOnly Property Codigo_Zona_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Zona_Envio
            End Get
        End Property

        Public ReadOnly Property Descripcion_Zona_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Zona_Envio
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Envio
            End Get
        End Property

        Public ReadOnly Property Poblacion_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Envio
            End Get
        End Property

        Public ReadOnly Property Tel_Fijo_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo_Envio
            End Get
        End Property

        Public ReadOnly Property Tel_Movil_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil_Envio
            End Get
        End Property

        Public ReadOnly Property Tel_FijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo
            End Get
        End Property

        Public ReadOnly Property Tel_MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property Entrega_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrega_Cliente
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido1
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido2
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido3
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido4
            End Get
        End Property

        ''' <summary>
        ''' Returns a cached column like its neighbours. Reading a cell as
        ''' row(table.Tipo_Oferta_CalleColumn) gives the raw Object, DBNull.Value included, without
        ''' the exception a typed getter throws for an empty cell.
        ''' </summary>
        Public ReadOnly Property Tipo_Oferta_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Calle
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_Oferta_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Oferta_Calle
            End Get
        End Property

        ''' <summary>
        ''' Reading this column through the raw indexer and passing the result through
        ''' Convert.IsDBNull is a way to test for an empty discount without triggering
        ''' StrongTypingException.
        ''' </summary>
        Public ReadOnly Property Dto_Oferta_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Oferta_Calle
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Zona
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_Oferta_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Oferta_Zona
            End Get
        End Property

        Public ReadOnly Property Dto_Oferta_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Oferta_Zona
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Zona and Codigo_Calle are distinct columns from their _Envio counterparts above,
        ''' so a row can hold one zone or street code for each without conflict.
        ''' </summary>
        Public ReadOnly Property Codigo_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Zona
            End Get
        End Property

        Public ReadOnly Property Codigo_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property Tipo_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Numero_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Terminal_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Fecha_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Importe_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Total_Ventas_MesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas_Mes
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_MesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_Mes
            End Get
        End Property

        Public ReadOnly Property Mes_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMes_Ventas
            End Get
        End Property

        Public ReadOnly Property Total_Ventas_AnyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas_Anyo
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_AnyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_Anyo
            End Get
        End Property

        Public ReadOnly Property Anyo_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnyo_Ventas
            End Get
        End Property

        Public ReadOnly Property Total_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas
            End Get
        End Property

        Public ReadOnly Property Numero_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas
            End Get
        End Property

        Public ReadOnly Property Perfil_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_Plus
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        Public ReadOnly Property Enviar_Documentacion_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Documentacion_Email
            End Get
        End Property

        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property

        Public ReadOnly Property Serie_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property CodigoPaisResidencia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPaisResidencia_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
            End Get
        End Property

        ''' <summary>
        ''' Row count taken straight from Rows.Count. It includes rows marked Deleted, because the
        ''' rows collection keeps them until AcceptChanges removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer, so table(i) yields a typed row. Valid indexes run from 0 to Count - 1,
        ''' and anything outside that range throws from the Rows collection. The cast assumes the
        ''' row at that position is a Tpv_ClientesSDRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_ClientesSDRow
            Get
                Return CType(Me.Rows(index),Tpv_ClientesSDRow)
            End Get
        End Property
    End Class

    Partial Public Class Tpv_ClientesSDRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed handle on the owning table, captured once in the constructor so each property
        ''' reaches its column through it.
        ''' </summary>
        Private tableTpv_ClientesSD As Tpv_ClientesSDDataTable

        ''' <summary>
        ''' A DataRowBuilder is supplied by the table when it creates a row, so rows are made by the
        ''' table rather than constructed directly. MyBase.New has already attached the row to its
        ''' table, which is why Me.Table can be cast on the very next line.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_ClientesSD = CType(Me.Table,Tpv_ClientesSDDataTable)
        End Sub

        ''' <summary>
        ''' Read pattern shared by every typed property in this class: fetch the cell through the
        ''' cached column, convert it with CType, and turn an InvalidCastException into a
        ''' StrongTypingException naming the column and table. A DBNull Codigo therefore throws
        ''' rather than returning 0.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes go through the DataRow indexer, where the column's type, read-only flag
                ' and constraints are checked. On an attached row outside BeginEdit, the table's
                ' RowChanging and RowChanged notifications fire immediately; inside an edit they
                ' wait for EndEdit.
                Me(Me.tableTpv_ClientesSD.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String cells come back as stored. An empty string is a real value and returns "", while
        ''' DBNull throws, so code that treats both as blank has to check for DBNull through the
        ''' column first.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.NombreColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter. Under Option Strict Off, CType uses VB's late conversion, so a stored
        ''' value of another numeric type is converted: 12 held as an Integer comes back as 12D.
        ''' Only values that cannot convert, DBNull among them, reach the catch.
        ''' </summary>
        Public Property Codigo_Calle_Envio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Codigo_Calle_EnvioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Calle_Envio' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Codigo_Calle_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this property on a row whose RowState is Deleted throws from the indexer, since
        ''' deleted rows accept no new values until RejectChanges restores them.
        ''' </summary>
        Public Property Direccion_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Direccion_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Envio' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Direccion_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String-typed despite its name, so text such as 007 keeps its leading zeros. Turning it
        ''' into a number is left to the caller.
        ''' </summary>
        Public Property Numero_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Numero_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Envio' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Numero_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Held as text, so a value like 08001 keeps all five characters; a Decimal column would
        ''' have stored it as 8001.
        ''' </summary>
        Public Property Codigo_Postal_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Codigo_Postal_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal_Envio' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Codigo_Postal_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here trims or normalizes the text, so " Madrid" and "Madrid" read back as
        ''' different values.
        ''' </summary>
        Public Property Poblacion_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Poblacion_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Envio' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Poblacion_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern as the other String properties; the value is not checked for
        ''' format on either path.
        ''' </summary>
        Public Property Tel_Fijo_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Tel_Fijo_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo_Envio' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Tel_Fijo_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A write that sets the same text the cell already holds still raises the change
        ''' notifications and can move an Unchanged row to Modified.
        ''' </summary>
        Public Property Tel_Movil_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Tel_Movil_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil_Envio' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Tel_Movil_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tel_Fijo is a separate column from Tel_Fijo_Envio above. Writing one never updates the
        ''' other, so keeping them in step is up to the caller.
        ''' </summary>
        Public Property Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Tel_FijoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The mobile number is stored independently of Tel_Movil_Envio, and each getter fails on
        ''' its own DBNull without consulting the other.
        ''' </summary>
        Public Property Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Tel_MovilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returned verbatim with no validation, so any check on the identifier's format must
        ''' happen before the setter is called.
        ''' </summary>
        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.NifColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps exact base-ten amounts. Summing 0.1 and 0.2 from two rows gives exactly
        ''' 0.3, with none of the binary rounding a Double would add.
        ''' </summary>
        Public Property Entrega_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Entrega_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrega_Cliente' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Entrega_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The four note cells are independent. Reading one that holds DBNull throws even when the
        ''' other three are filled.
        ''' </summary>
        Public Property Nota_Ultimo_Pedido1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Nota_Ultimo_Pedido1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido1' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Nota_Ultimo_Pedido1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning an empty string stores "" rather than DBNull, so a later read of this note
        ''' succeeds instead of throwing.
        ''' </summary>
        Public Property Nota_Ultimo_Pedido2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Nota_Ultimo_Pedido2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido2' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Nota_Ultimo_Pedido2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the neighbouring notes, with its own column reference and its own
        ''' exception message.
        ''' </summary>
        Public Property Nota_Ultimo_Pedido3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Nota_Ultimo_Pedido3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido3' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Nota_Ultimo_Pedido3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Because each note has its own column, clearing all four takes four separate writes and
        ''' raises change notifications for each.
        ''' </summary>
        Public Property Nota_Ultimo_Pedido4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Nota_Ultimo_Pedido4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido4' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Nota_Ultimo_Pedido4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code. A DBNull zone throws instead of reading as 0, so a zero code and a missing
        ''' one are never mixed up.
        ''' </summary>
        Public Property Codigo_Zona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Codigo_ZonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Zona' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Codigo_ZonaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Comparisons against literals should use Decimal values such as 5D. Comparing with a
        ''' Double converts the decimal first and gives up its exactness.
        ''' </summary>
        Public Property Codigo_Calle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Codigo_CalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Calle' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Codigo_CalleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Address text is stored and returned unchanged; it and Direccion_Envio are read from
        ''' different columns.
        ''' </summary>
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.DireccionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text, like Numero_Envio, so values with letters or leading zeros survive a round trip
        ''' through the row.
        ''' </summary>
        Public Property Numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.NumeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text for the same reason as Codigo_Postal_Envio; nothing copies one postal code
        ''' into the other.
        ''' </summary>
        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Codigo_PostalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Plain string round trip; a write of Nothing is passed to the indexer exactly as given.
        ''' </summary>
        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.PoblacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal, so code that switches on this value needs a conversion such as CInt first, or
        ''' Decimal literals in the Case labels.
        ''' </summary>
        Public Property Tipo_Ultimo_Consumo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Tipo_Ultimo_ConsumoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Ultimo_Consumo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Tipo_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter throws for DBNull, so a row that has never had this set cannot be read
        ''' through the typed property.
        ''' </summary>
        Public Property Numero_Ultimo_Consumo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Numero_Ultimo_ConsumoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ultimo_Consumo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Numero_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal pattern; this getter and Numero_Ultimo_Consumo fail independently when
        ''' their cells are empty.
        ''' </summary>
        Public Property Terminal_Ultimo_Consumo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Terminal_Ultimo_ConsumoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Ultimo_Consumo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Terminal_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored DateTime with its time of day intact. A DBNull cell throws
        ''' StrongTypingException rather than yielding Date.MinValue.
        ''' </summary>
        Public Property Fecha_Ultimo_Consumo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Fecha_Ultimo_ConsumoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Ultimo_Consumo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Fecha_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Exact Decimal amount. Multiplying 19.99 by 3 gives exactly 59.97, with no binary
        ''' fraction to round away afterwards.
        ''' </summary>
        Public Property Importe_Ultimo_Consumo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Importe_Ultimo_ConsumoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Ultimo_Consumo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Importe_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored totals only. No property here recalculates them, so Total_Ventas_Mes and
        ''' Numero_Ventas_Mes agree only as far as whatever wrote them kept them in step.
        ''' </summary>
        Public Property Total_Ventas_Mes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Total_Ventas_MesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas_Mes' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Total_Ventas_MesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A count held as Decimal. Using it as an Integer index needs CInt, which rounds 2.5 to 2
        ''' and 3.5 to 4.
        ''' </summary>
        Public Property Numero_Ventas_Mes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Numero_Ventas_MesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_Mes' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Numero_Ventas_MesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returned as Decimal, so CInt(row.Mes_Ventas) is needed before passing it to APIs that
        ''' expect an Integer.
        ''' </summary>
        Public Property Mes_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Mes_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mes_Ventas' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Mes_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of Total_Ventas_Mes. Updating one total leaves the others as they were.
        ''' </summary>
        Public Property Total_Ventas_Anyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Total_Ventas_AnyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas_Anyo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Total_Ventas_AnyoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal count pattern as Numero_Ventas_Mes; an empty cell throws rather than
        ''' reading as zero.
        ''' </summary>
        Public Property Numero_Ventas_Anyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Numero_Ventas_AnyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_Anyo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Numero_Ventas_AnyoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal value. Turning it into a Date part requires an explicit conversion, because the
        ''' getter returns the stored number as it is.
        ''' </summary>
        Public Property Anyo_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Anyo_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anyo_Ventas' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Anyo_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored total returned exactly as held; the getter does not add up the monthly or yearly
        ''' figures.
        ''' </summary>
        Public Property Total_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Total_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Total_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal count, checked on write by the indexer against the column's data type.
        ''' </summary>
        Public Property Numero_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Numero_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Numero_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read like the other Decimal columns. Any meaning of particular values is defined outside
        ''' this getter, which does no mapping.
        ''' </summary>
        Public Property Perfil_Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Perfil_PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_Plus' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Perfil_PlusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text returned unchanged and not checked for address syntax on write.
        ''' </summary>
        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.E_MailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off, CType to Boolean also converts numbers and text: 0 gives False,
        ''' any other number gives True, and "True" or "False" parse. DBNull still throws and is
        ''' reported as a StrongTypingException.
        ''' </summary>
        Public Property Enviar_Documentacion_Email() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Enviar_Documentacion_EmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Documentacion_Email' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Enviar_Documentacion_EmailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code, so Select Case labels on it must be Decimal values or the property must be
        ''' converted first.
        ''' </summary>
        Public Property TipoDocumento_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.TipoDocumento_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento_Cliente' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.TipoDocumento_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text rather than a number, so a value like "A" can sit beside the Decimal
        ''' Numero_Ultimo_Consumo without any conversion.
        ''' </summary>
        Public Property Serie_Ultimo_Consumo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Serie_Ultimo_ConsumoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Ultimo_Consumo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Serie_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' If the cell holds a Decimal, VB's conversion rounds to the nearest whole number with
        ''' halves going to the even neighbour, so 2.5 gives 2 and 3.5 gives 4. A value beyond
        ''' Integer range raises OverflowException, which the catch does not handle, so it escapes
        ''' untranslated.
        ''' </summary>
        Public Property CodigoPaisResidencia_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.CodigoPaisResidencia_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPaisResidencia_Cliente' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.CodigoPaisResidencia_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Separate from Nombre. Reading either never falls back to the other when a cell is
        ''' DBNull.
        ''' </summary>
        Public Property Nombre_Fiscal_Largo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ClientesSD.Nombre_Fiscal_LargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal_Largo' in table 'Tpv_ClientesSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ClientesSD.Nombre_Fiscal_LargoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument pairing a typed row with the DataRowAction that triggered the notification.
    ''' Both values are fixed at construction and exposed read-only.
    ''' </summary>
    Public Class Tpv_ClientesSDRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_ClientesSDRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the arguments as given, with no null check, so Row returns Nothing if Nothing was
        ''' passed.
        ''' </summary>
        Public Sub New(ByVal row As Tpv_ClientesSDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tpv_ClientesSDRow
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

    Partial Public Class Clientes_SDODataTable

        ''' <summary>
        ''' Cached DataColumn references for Clientes_SDO. The ...Column properties and the
        ''' Clientes_SDORow accessors index through them; each field starts as Nothing.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnCodigo_Calle As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnCodigo_Postal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnTel_Fijo As Global.System.Data.DataColumn

        Private columnTel_Movil As Global.System.Data.DataColumn

        Private columnNif As Global.System.Data.DataColumn

        Private columnNotas As Global.System.Data.DataColumn

        Private columnCodigo_Calle_Envio As Global.System.Data.DataColumn

        Private columnDireccion_Envio As Global.System.Data.DataColumn

        Private columnNumero_Envio As Global.System.Data.DataColumn

        Private columnCodigo_Postal_Envio As Global.System.Data.DataColumn

        Private columnPoblacion_Envio As Global.System.Data.DataColumn

        Private columnTel_Fijo_Envio As Global.System.Data.DataColumn

        Private columnTel_Movil_Envio As Global.System.Data.DataColumn

        Private columnEntrega_Cliente As Global.System.Data.DataColumn

        Private columnNota_Ultimo_Pedido1 As Global.System.Data.DataColumn

        Private columnNota_Ultimo_Pedido2 As Global.System.Data.DataColumn

        Private columnNota_Ultimo_Pedido3 As Global.System.Data.DataColumn

        Private columnNota_Ultimo_Pedido4 As Global.System.Data.DataColumn

        Private columnTipo_Ultimo_Consumo As Global.System.Data.DataColumn

        Private columnNumero_Ultimo_Consumo As Global.System.Data.DataColumn

        Private columnTerminal_Ultimo_Consumo As Global.System.Data.DataColumn

        Private columnFecha_Ultimo_Consumo As Global.System.Data.DataColumn

        Private columnImporte_Ultimo_Consumo As Global.System.Data.DataColumn

        Private columnTotal_Ventas_Mes As Global.System.Data.DataColumn

        Private columnNumero_Ventas_Mes As Global.System.Data.DataColumn

        Private columnMes_Ventas As Global.System.Data.DataColumn

        Private columnTotal_Ventas_Anyo As Global.System.Data.DataColumn

        Private columnNumero_Ventas_Anyo As Global.System.Data.DataColumn

        Private columnAnyo_Ventas As Global.System.Data.DataColumn

        Private columnTotal_Ventas As Global.System.Data.DataColumn

        Private columnNumero_Ventas As Global.System.Data.DataColumn

        ''' <summary>
        ''' Column reference for Codigo_Pulsera, exposed through Codigo_PulseraColumn and used by
        ''' the row's Codigo_Pulsera accessor.
        ''' </summary>
        Private columnCodigo_Pulsera As Global.System.Data.DataColumn

        Private columnPerfil_Plus As Global.System.Data.DataColumn

        Private columnE_Mail As Global.System.Data.DataColumn

        Private columnEnviar_Documentacion_Email As Global.System.Data.DataColumn

        Private columnTipoDocumento_Cliente As Global.System.Data.DataColumn

        Private columnSerie_Ultimo_Consumo As Global.System.Data.DataColumn

        Private columnCodigoPaisResidencia_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Fiscal_Largo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Assigns the fixed name "Clientes_SDO", which InitVars relies on to find the table, and
        ''' then builds the columns inside a BeginInit/EndInit bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes_SDO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Mirrors the Tpv_ClientesSDDataTable copy constructor: only settings that differ from the
        ''' source's dataset are copied for case, locale and namespace, and no columns are built.
        ''' </summary>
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

        ''' <summary>
        ''' Column accessors for Clientes_SDO return the cached fields declared above; the typed row
        ''' properties go through them instead of looking columns up by name.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Codigo_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property Tel_FijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo
            End Get
        End Property

        Public ReadOnly Property Tel_MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        ''' <summary>
        ''' Notas has its own column here. Its raw value can be read as row(table.NotasColumn),
        ''' which returns DBNull.Value rather than throwing when the cell is empty.
        ''' </summary>
        Public ReadOnly Property NotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas
            End Get
        End Property

        Public ReadOnly Property Codigo_Calle_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle_Envio
            End Get
        End Property

        Public ReadOnly Property Direccion_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Envio
            End Get
        End Property

        Public ReadOnly Property Numero_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Envio
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Envio
            End Get
        End Property

        Public ReadOnly Property Poblacion_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Envio
            End Get
        End Property

        Public ReadOnly Property Tel_Fijo_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo_Envio
            End Get
        End Property

        Public ReadOnly Property Tel_Movil_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil_Envio
            End Get
        End Property

        Public ReadOnly Property Entrega_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrega_Cliente
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido1
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido2
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido3
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido4
            End Get
        End Property

        Public ReadOnly Property Tipo_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Numero_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Terminal_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Fecha_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Importe_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Ultimo_Consumo
            End Get
        End Property

        Public ReadOnly Property Total_Ventas_MesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas_Mes
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_MesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_Mes
            End Get
        End Property

        Public ReadOnly Property Mes_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMes_Ventas
            End Get
        End Property

        Public ReadOnly Property Total_Ventas_AnyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas_Anyo
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_AnyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_Anyo
            End Get
        End Property

        Public ReadOnly Property Anyo_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnyo_Ventas
            End Get
        End Property

        Public ReadOnly Property Total_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas
            End Get
        End Property

        Public ReadOnly Property Numero_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Codigo_Pulsera column for use with the raw indexer or with IsNull
        ''' checks before reading the typed property.
        ''' </summary>
        Public ReadOnly Property Codigo_PulseraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pulsera
            End Get
        End Property

        Public ReadOnly Property Perfil_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_Plus
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        ''' <summary>
        ''' The base table calls this whenever it creates a row, for example through NewRow or while
        ''' loading data, so the rows this table creates are Clientes_SDORow instances. The casts in
        ''' the OnRow... overrides depend on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Clientes_SDORow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it works with, for example when it builds arrays of
        ''' rows to return.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Clientes_SDORow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers are notified before the
        ''' typed Clientes_SDORowChanged event. A new event-argument object is built for each
        ''' notification, whether or not anyone is listening.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Clientes_SDORowChanged(Me, New Clientes_SDORowChangeEvent(CType(e.Row,Clientes_SDORow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is committed. An exception thrown by a typed handler propagates
        ''' out of the assignment or Add that caused the notification.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Clientes_SDORowChanging(Me, New Clientes_SDORowChangeEvent(CType(e.Row,Clientes_SDORow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row has been marked deleted. Reading current values from the row then
        ''' throws, so a handler that needs the data must read DataRowVersion.Original or handle
        ''' Clientes_SDORowDeleting instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Clientes_SDORowDeleted(Me, New Clientes_SDORowChangeEvent(CType(e.Row,Clientes_SDORow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values are still readable, so this is the point to inspect a row
        ''' that is about to be deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Clientes_SDORowDeleting(Me, New Clientes_SDORowChangeEvent(CType(e.Row,Clientes_SDORow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and accepts the row in one step, so it leaves the collection with no
        ''' Deleted state for a table adapter to send to the database. Calling Delete on the row
        ''' keeps it pending instead. Passing a row that is not in this table makes Remove throw.
        ''' </summary>
        Public Sub RemoveClientes_SDORow(ByVal row As Clientes_SDORow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Clientes_SDORow

        ''' <summary>
        ''' Same read pattern as the Tpv_ClientesSD rows, but columns come from tableClientes_SDO
        ''' and the messages name 'Clientes_SDO', so a StrongTypingException shows which table the
        ''' empty cell came from.
        ''' </summary>
        Public Property Tel_Fijo_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Tel_Fijo_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo_Envio' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Tel_Fijo_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Written through the indexer like every setter here, so assigning to a row in the Deleted
        ''' state throws instead of reviving it.
        ''' </summary>
        Public Property Tel_Movil_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Tel_Movil_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil_Envio' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Tel_Movil_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' To read this without risking an exception, test row.IsNull(table.Entrega_ClienteColumn)
        ''' first and use the typed property only when that returns False.
        ''' </summary>
        Public Property Entrega_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Entrega_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrega_Cliente' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Entrega_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each of the four notes reports its own column name in the exception, so the message
        ''' shows which note was empty.
        ''' </summary>
        Public Property Nota_Ultimo_Pedido1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Nota_Ultimo_Pedido1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido1' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Nota_Ultimo_Pedido1Column) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Nota_Ultimo_Pedido2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido2' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Nota_Ultimo_Pedido2Column) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido3() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Nota_Ultimo_Pedido3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido3' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Nota_Ultimo_Pedido3Column) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido4() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Nota_Ultimo_Pedido4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido4' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Nota_Ultimo_Pedido4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code; comparing it against an Integer works through widening, so 3 and 3D
        ''' compare equal.
        ''' </summary>
        Public Property Tipo_Ultimo_Consumo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Tipo_Ultimo_ConsumoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Ultimo_Consumo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Tipo_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        Public Property Numero_Ultimo_Consumo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Numero_Ultimo_ConsumoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ultimo_Consumo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Numero_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        Public Property Terminal_Ultimo_Consumo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Terminal_Ultimo_ConsumoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Ultimo_Consumo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Terminal_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Date with its time part. Comparing only the calendar day needs .Date
        ''' on the result.
        ''' </summary>
        Public Property Fecha_Ultimo_Consumo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Fecha_Ultimo_ConsumoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Ultimo_Consumo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Fecha_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal amount kept exact; rounding for display or totals is left to the caller.
        ''' </summary>
        Public Property Importe_Ultimo_Consumo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Importe_Ultimo_ConsumoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Ultimo_Consumo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Importe_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored figure only; nothing in this row class recomputes it from the count or the other
        ''' totals.
        ''' </summary>
        Public Property Total_Ventas_Mes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Total_Ventas_MesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas_Mes' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Total_Ventas_MesColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas_Mes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Numero_Ventas_MesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_Mes' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Numero_Ventas_MesColumn) = value
            End Set
        End Property

        Public Property Mes_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Mes_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mes_Ventas' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Mes_VentasColumn) = value
            End Set
        End Property

        Public Property Total_Ventas_Anyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Total_Ventas_AnyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas_Anyo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Total_Ventas_AnyoColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas_Anyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Numero_Ventas_AnyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_Anyo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Numero_Ventas_AnyoColumn) = value
            End Set
        End Property

        Public Property Anyo_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Anyo_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anyo_Ventas' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Anyo_VentasColumn) = value
            End Set
        End Property

        Public Property Total_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Total_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Total_VentasColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Numero_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Numero_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text value with no format check; Codigo_Pulsera uses the same
        ''' DBNull-to-StrongTypingException translation as every other property here.
        ''' </summary>
        Public Property Codigo_Pulsera() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Codigo_PulseraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Pulsera' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Codigo_PulseraColumn) = value
            End Set
        End Property

        Public Property Perfil_Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Perfil_PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_Plus' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Perfil_PlusColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.E_MailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean conversion rules as the Tpv_ClientesSD version: numbers and "True" or
        ''' "False" text convert, while DBNull throws.
        ''' </summary>
        Public Property Enviar_Documentacion_Email() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Enviar_Documentacion_EmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Documentacion_Email' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Enviar_Documentacion_EmailColumn) = value
            End Set
        End Property

        Public Property TipoDocumento_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.TipoDocumento_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento_Cliente' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.TipoDocumento_ClienteColumn) = value
            End Set
        End Property

        Public Property Serie_Ultimo_Consumo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Serie_Ultimo_ConsumoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Ultimo_Consumo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Serie_Ultimo_ConsumoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An out-of-range stored number raises OverflowException, which is not an
        ''' InvalidCastException, so it reaches the caller without being wrapped.
        ''' </summary>
        Public Property CodigoPaisResidencia_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.CodigoPaisResidencia_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPaisResidencia_Cliente' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.CodigoPaisResidencia_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal_Largo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_SDO.Nombre_Fiscal_LargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal_Largo' in table 'Clientes_SDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_SDO.Nombre_Fiscal_LargoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for Clientes_SDO notifications, built by each OnRow... override with the row
    ''' cast to Clientes_SDORow and the action taken from the base event.
    ''' </summary>
    Public Class Clientes_SDORowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Clientes_SDORow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Clientes_SDORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Clientes_SDORow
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
