Option Strict Off
Option Explicit On

'Typed DataSet DsSII that its table adapter and SII_Convertir use but no file holds: the SII_FacturasEmitidas
'table with the columns the adapter maps, and the row members the callers read.
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsSII")>  _
Partial Public Class DsSII
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Field that the SII_FacturasEmitidas property returns. The constructor sets it through
    ''' InitClass, and Clone sets it again through InitVars by looking the table up by name, so it
    ''' always names the table that this instance's Tables collection actually holds.
    ''' </summary>
    Private tableSII_FacturasEmitidas As SII_FacturasEmitidasDataTable

    ''' <summary>
    ''' The schema is built between BeginInit and EndInit, so the base DataSet treats the table and
    ''' column setup in InitClass as one initialization instead of a series of separate changes.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from property grids.
    ''' DesignerSerializationVisibility.Content makes designers serialize the table's contents
    ''' rather than the reference itself.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SII_FacturasEmitidas() As SII_FacturasEmitidasDataTable
        Get
            ' The result is Nothing only when InitVars found no table named SII_FacturasEmitidas,
            ' which can happen on a clone whose base copy lacks it. Otherwise it is the typed
            ' table, so callers reach typed rows and columns without casting.
            Return Me.tableSII_FacturasEmitidas
        End Get
    End Property

    ''' <summary>
    ''' Clone copies the schema only, with no rows. The base copy builds the clone's tables itself,
    ''' so the typed field must be re-bound on the copy before anyone uses it.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base DataSet.Clone creates an instance of the same runtime type, so this cast to
        ' DsSII holds for this class.
        Dim cln As DsSII = CType(MyBase.Clone,DsSII)
        ' Re-reads the table field, and through it every column field, by name from the clone's
        ' own Tables collection. Without this step the clone's typed accessors could point at
        ' objects that are not part of the clone.
        cln.InitVars
        ' Copied explicitly so the clone serializes its schema the same way the source does. With
        ' IncludeSchema from InitClass, that means the schema travels with the data.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Looks the table up by the name set in the table's constructor. Tables(name) gives Nothing
    ''' when the name is absent, and the cast then gives Nothing. A table with that name but of
    ''' another class makes the cast throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableSII_FacturasEmitidas = CType(MyBase.Tables("SII_FacturasEmitidas"),SII_FacturasEmitidasDataTable)
        ' When the table is absent, the column rebinding is skipped, and the SII_FacturasEmitidas
        ' property will return Nothing.
        If (Not (Me.tableSII_FacturasEmitidas) Is Nothing) Then
            ' The table's own fields must also be rebound, because its column objects are the
            ' clone's new ones.
            Me.tableSII_FacturasEmitidas.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Runs once from the constructor. It sets the dataset identity used in XML and creates the
    ''' single table. Clones do not rely on it; they use InitVars instead.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsSII"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSII.xsd"
        ' With constraints enforced, the three-column primary key built in the table's InitClass
        ' is checked on every add or change. A duplicate key raises ConstraintException
        ' immediately instead of being allowed into the data.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the full schema alongside the data when the dataset is serialized.
        ' A deserialized copy can then rebuild the same columns and key.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created first, so its columns and key already exist when it joins the
        ' dataset. The field and the Tables entry are the same instance.
        Me.tableSII_FacturasEmitidas = New SII_FacturasEmitidasDataTable()
        MyBase.Tables.Add(Me.tableSII_FacturasEmitidas)
    End Sub

    Partial Public Class SII_FacturasEmitidasDataTable
        Inherits Global.System.Data.TypedTableBase(Of SII_FacturasEmitidasRow)

        ''' <summary>
        ''' Each column field is set twice over a table's life: it is created in InitClass and
        ''' re-read by name in InitVars after a Clone. The accessor properties below simply return
        ''' these fields.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnID_Factura As Global.System.Data.DataColumn
        Private columnAgrupada As Global.System.Data.DataColumn
        Private columnID_FacturaFinalAsiento As Global.System.Data.DataColumn
        Private columnFechaEmision As Global.System.Data.DataColumn
        Private columnTipoDocumento As Global.System.Data.DataColumn
        Private columnRegimen As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnContraparteNIF As Global.System.Data.DataColumn
        Private columnContraparteRazon As Global.System.Data.DataColumn
        Private columnEstadoRegistro As Global.System.Data.DataColumn
        Private columnModificada As Global.System.Data.DataColumn
        Private columnErrorCodigo As Global.System.Data.DataColumn
        Private columnErrorDescripcion As Global.System.Data.DataColumn
        Private columnTimeStampPresentacion As Global.System.Data.DataColumn
        Private columnTimeStampUltimaModificacion As Global.System.Data.DataColumn
        Private columnCSV As Global.System.Data.DataColumn
        Private columnTotalFactura As Global.System.Data.DataColumn
        ''' <summary>
        ''' The five IVA groups, IVA1 through IVA5, repeat one shape: Tipo, Base, Cuota, TipoRE and
        ''' CuotaRE, all typed Decimal in InitClass. A row can therefore carry up to five such sets
        ''' side by side.
        ''' </summary>
        Private columnIVA1_Tipo As Global.System.Data.DataColumn
        Private columnIVA1_Base As Global.System.Data.DataColumn
        Private columnIVA1_Cuota As Global.System.Data.DataColumn
        Private columnIVA1_TipoRE As Global.System.Data.DataColumn
        Private columnIVA1_CuotaRE As Global.System.Data.DataColumn
        Private columnIVA2_Tipo As Global.System.Data.DataColumn
        Private columnIVA2_Base As Global.System.Data.DataColumn
        Private columnIVA2_Cuota As Global.System.Data.DataColumn
        Private columnIVA2_TipoRE As Global.System.Data.DataColumn
        Private columnIVA2_CuotaRE As Global.System.Data.DataColumn
        Private columnIVA3_Tipo As Global.System.Data.DataColumn
        Private columnIVA3_Base As Global.System.Data.DataColumn
        Private columnIVA3_Cuota As Global.System.Data.DataColumn
        Private columnIVA3_TipoRE As Global.System.Data.DataColumn
        Private columnIVA3_CuotaRE As Global.System.Data.DataColumn
        Private columnIVA4_Tipo As Global.System.Data.DataColumn
        Private columnIVA4_Base As Global.System.Data.DataColumn
        Private columnIVA4_Cuota As Global.System.Data.DataColumn
        Private columnIVA4_TipoRE As Global.System.Data.DataColumn
        Private columnIVA4_CuotaRE As Global.System.Data.DataColumn
        Private columnIVA5_Tipo As Global.System.Data.DataColumn
        Private columnIVA5_Base As Global.System.Data.DataColumn
        Private columnIVA5_Cuota As Global.System.Data.DataColumn
        Private columnIVA5_TipoRE As Global.System.Data.DataColumn
        Private columnIVA5_CuotaRE As Global.System.Data.DataColumn
        Private columnModoPruebas As Global.System.Data.DataColumn
        Private columnNIF_NoCensado As Global.System.Data.DataColumn
        Private columnTipoDocumento_Cliente As Global.System.Data.DataColumn
        Private columnCodigoPaisResidencia_Cliente As Global.System.Data.DataColumn
        Private columnPrestacionServicio As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass and must stay "SII_FacturasEmitidas". DsSII.InitVars
        ''' finds the table by exactly that name after a Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "SII_FacturasEmitidas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column accessors like this one let callers and row properties address a column by object
        ''' rather than by string. After Clone they return the clone's columns because InitVars
        ''' rebound the fields.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property ID_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Factura
            End Get
        End Property

        Public ReadOnly Property AgrupadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgrupada
            End Get
        End Property

        Public ReadOnly Property ID_FacturaFinalAsientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_FacturaFinalAsiento
            End Get
        End Property

        Public ReadOnly Property FechaEmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEmision
            End Get
        End Property

        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property

        Public ReadOnly Property RegimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimen
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ContraparteNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContraparteNIF
            End Get
        End Property

        Public ReadOnly Property ContraparteRazonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContraparteRazon
            End Get
        End Property

        Public ReadOnly Property EstadoRegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoRegistro
            End Get
        End Property

        Public ReadOnly Property ModificadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificada
            End Get
        End Property

        Public ReadOnly Property ErrorCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorCodigo
            End Get
        End Property

        Public ReadOnly Property ErrorDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorDescripcion
            End Get
        End Property

        Public ReadOnly Property TimeStampPresentacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStampPresentacion
            End Get
        End Property

        Public ReadOnly Property TimeStampUltimaModificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStampUltimaModificacion
            End Get
        End Property

        Public ReadOnly Property CSVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSV
            End Get
        End Property

        Public ReadOnly Property TotalFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalFactura
            End Get
        End Property

        Public ReadOnly Property IVA1_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1_Tipo
            End Get
        End Property

        Public ReadOnly Property IVA1_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1_Base
            End Get
        End Property

        Public ReadOnly Property IVA1_CuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1_Cuota
            End Get
        End Property

        Public ReadOnly Property IVA1_TipoREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1_TipoRE
            End Get
        End Property

        Public ReadOnly Property IVA1_CuotaREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1_CuotaRE
            End Get
        End Property

        Public ReadOnly Property IVA2_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2_Tipo
            End Get
        End Property

        Public ReadOnly Property IVA2_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2_Base
            End Get
        End Property

        Public ReadOnly Property IVA2_CuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2_Cuota
            End Get
        End Property

        Public ReadOnly Property IVA2_TipoREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2_TipoRE
            End Get
        End Property

        Public ReadOnly Property IVA2_CuotaREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2_CuotaRE
            End Get
        End Property

        Public ReadOnly Property IVA3_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3_Tipo
            End Get
        End Property

        Public ReadOnly Property IVA3_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3_Base
            End Get
        End Property

        Public ReadOnly Property IVA3_CuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3_Cuota
            End Get
        End Property

        Public ReadOnly Property IVA3_TipoREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3_TipoRE
            End Get
        End Property

        Public ReadOnly Property IVA3_CuotaREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3_CuotaRE
            End Get
        End Property

        Public ReadOnly Property IVA4_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4_Tipo
            End Get
        End Property

        Public ReadOnly Property IVA4_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4_Base
            End Get
        End Property

        Public ReadOnly Property IVA4_CuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4_Cuota
            End Get
        End Property

        Public ReadOnly Property IVA4_TipoREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4_TipoRE
            End Get
        End Property

        Public ReadOnly Property IVA4_CuotaREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4_CuotaRE
            End Get
        End Property

        Public ReadOnly Property IVA5_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5_Tipo
            End Get
        End Property

        Public ReadOnly Property IVA5_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5_Base
            End Get
        End Property

        Public ReadOnly Property IVA5_CuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5_Cuota
            End Get
        End Property

        Public ReadOnly Property IVA5_TipoREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5_TipoRE
            End Get
        End Property

        Public ReadOnly Property IVA5_CuotaREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5_CuotaRE
            End Get
        End Property

        Public ReadOnly Property ModoPruebasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoPruebas
            End Get
        End Property

        Public ReadOnly Property NIF_NoCensadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF_NoCensado
            End Get
        End Property

        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property

        Public ReadOnly Property CodigoPaisResidencia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPaisResidencia_Cliente
            End Get
        End Property

        Public ReadOnly Property PrestacionServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrestacionServicio
            End Get
        End Property

        ''' <summary>
        ''' Indexes into Rows and casts the result. The cast holds because every row this table
        ''' creates comes from NewRowFromBuilder. An index outside 0 to Rows.Count - 1 throws from
        ''' the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As SII_FacturasEmitidasRow
            Get
                Return CType(Me.Rows(index),SII_FacturasEmitidasRow)
            End Get
        End Property

        ''' <summary>
        ''' Copies the schema, including the primary key, without rows. The base copy is created
        ''' through CreateInstance and may replace the columns that constructor made, so InitVars
        ''' re-reads every column field by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SII_FacturasEmitidasDataTable = CType(MyBase.Clone,SII_FacturasEmitidasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a fresh table of the same kind, as in Clone.
        ''' Returning the typed class keeps copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SII_FacturasEmitidasDataTable()
        End Function

        ''' <summary>
        ''' Each lookup uses the exact column name given in InitClass. A name absent from Columns
        ''' leaves its field Nothing, and the matching accessor property then returns Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnID_Factura = MyBase.Columns("ID_Factura")
            Me.columnAgrupada = MyBase.Columns("Agrupada")
            Me.columnID_FacturaFinalAsiento = MyBase.Columns("ID_FacturaFinalAsiento")
            Me.columnFechaEmision = MyBase.Columns("FechaEmision")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnRegimen = MyBase.Columns("Regimen")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnContraparteNIF = MyBase.Columns("ContraparteNIF")
            Me.columnContraparteRazon = MyBase.Columns("ContraparteRazon")
            Me.columnEstadoRegistro = MyBase.Columns("EstadoRegistro")
            Me.columnModificada = MyBase.Columns("Modificada")
            Me.columnErrorCodigo = MyBase.Columns("ErrorCodigo")
            Me.columnErrorDescripcion = MyBase.Columns("ErrorDescripcion")
            Me.columnTimeStampPresentacion = MyBase.Columns("TimeStampPresentacion")
            Me.columnTimeStampUltimaModificacion = MyBase.Columns("TimeStampUltimaModificacion")
            Me.columnCSV = MyBase.Columns("CSV")
            Me.columnTotalFactura = MyBase.Columns("TotalFactura")
            Me.columnIVA1_Tipo = MyBase.Columns("IVA1_Tipo")
            Me.columnIVA1_Base = MyBase.Columns("IVA1_Base")
            Me.columnIVA1_Cuota = MyBase.Columns("IVA1_Cuota")
            Me.columnIVA1_TipoRE = MyBase.Columns("IVA1_TipoRE")
            Me.columnIVA1_CuotaRE = MyBase.Columns("IVA1_CuotaRE")
            Me.columnIVA2_Tipo = MyBase.Columns("IVA2_Tipo")
            Me.columnIVA2_Base = MyBase.Columns("IVA2_Base")
            Me.columnIVA2_Cuota = MyBase.Columns("IVA2_Cuota")
            Me.columnIVA2_TipoRE = MyBase.Columns("IVA2_TipoRE")
            Me.columnIVA2_CuotaRE = MyBase.Columns("IVA2_CuotaRE")
            Me.columnIVA3_Tipo = MyBase.Columns("IVA3_Tipo")
            Me.columnIVA3_Base = MyBase.Columns("IVA3_Base")
            Me.columnIVA3_Cuota = MyBase.Columns("IVA3_Cuota")
            Me.columnIVA3_TipoRE = MyBase.Columns("IVA3_TipoRE")
            Me.columnIVA3_CuotaRE = MyBase.Columns("IVA3_CuotaRE")
            Me.columnIVA4_Tipo = MyBase.Columns("IVA4_Tipo")
            Me.columnIVA4_Base = MyBase.Columns("IVA4_Base")
            Me.columnIVA4_Cuota = MyBase.Columns("IVA4_Cuota")
            Me.columnIVA4_TipoRE = MyBase.Columns("IVA4_TipoRE")
            Me.columnIVA4_CuotaRE = MyBase.Columns("IVA4_CuotaRE")
            Me.columnIVA5_Tipo = MyBase.Columns("IVA5_Tipo")
            Me.columnIVA5_Base = MyBase.Columns("IVA5_Base")
            Me.columnIVA5_Cuota = MyBase.Columns("IVA5_Cuota")
            Me.columnIVA5_TipoRE = MyBase.Columns("IVA5_TipoRE")
            Me.columnIVA5_CuotaRE = MyBase.Columns("IVA5_CuotaRE")
            Me.columnModoPruebas = MyBase.Columns("ModoPruebas")
            Me.columnNIF_NoCensado = MyBase.Columns("NIF_NoCensado")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
            Me.columnCodigoPaisResidencia_Cliente = MyBase.Columns("CodigoPaisResidencia_Cliente")
            Me.columnPrestacionServicio = MyBase.Columns("PrestacionServicio")
        End Sub

        ''' <summary>
        ''' Builds 48 columns in a fixed order and then the key. Every column uses
        ''' MappingType.Element, so each becomes a child element in XML. The Nothing third argument
        ''' means no expression, so each column stores its own value rather than computing one.
        ''' </summary>
        Private Sub InitClass()
            ' Perfil is Decimal, ID_Factura is String and Agrupada is Boolean. These three form
            ' the table's key at the end of this method.
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnID_Factura = New Global.System.Data.DataColumn("ID_Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Factura)
            Me.columnAgrupada = New Global.System.Data.DataColumn("Agrupada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupada)
            Me.columnID_FacturaFinalAsiento = New Global.System.Data.DataColumn("ID_FacturaFinalAsiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_FacturaFinalAsiento)
            ' FechaEmision and the two TimeStamp columns are typed Date, so values stored into
            ' them must convert to a date.
            Me.columnFechaEmision = New Global.System.Data.DataColumn("FechaEmision", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEmision)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnRegimen = New Global.System.Data.DataColumn("Regimen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimen)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnContraparteNIF = New Global.System.Data.DataColumn("ContraparteNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContraparteNIF)
            Me.columnContraparteRazon = New Global.System.Data.DataColumn("ContraparteRazon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContraparteRazon)
            Me.columnEstadoRegistro = New Global.System.Data.DataColumn("EstadoRegistro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoRegistro)
            Me.columnModificada = New Global.System.Data.DataColumn("Modificada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificada)
            Me.columnErrorCodigo = New Global.System.Data.DataColumn("ErrorCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorCodigo)
            Me.columnErrorDescripcion = New Global.System.Data.DataColumn("ErrorDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorDescripcion)
            Me.columnTimeStampPresentacion = New Global.System.Data.DataColumn("TimeStampPresentacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampPresentacion)
            Me.columnTimeStampUltimaModificacion = New Global.System.Data.DataColumn("TimeStampUltimaModificacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampUltimaModificacion)
            Me.columnCSV = New Global.System.Data.DataColumn("CSV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSV)
            Me.columnTotalFactura = New Global.System.Data.DataColumn("TotalFactura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFactura)
            Me.columnIVA1_Tipo = New Global.System.Data.DataColumn("IVA1_Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1_Tipo)
            Me.columnIVA1_Base = New Global.System.Data.DataColumn("IVA1_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1_Base)
            Me.columnIVA1_Cuota = New Global.System.Data.DataColumn("IVA1_Cuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1_Cuota)
            Me.columnIVA1_TipoRE = New Global.System.Data.DataColumn("IVA1_TipoRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1_TipoRE)
            Me.columnIVA1_CuotaRE = New Global.System.Data.DataColumn("IVA1_CuotaRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1_CuotaRE)
            Me.columnIVA2_Tipo = New Global.System.Data.DataColumn("IVA2_Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2_Tipo)
            Me.columnIVA2_Base = New Global.System.Data.DataColumn("IVA2_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2_Base)
            Me.columnIVA2_Cuota = New Global.System.Data.DataColumn("IVA2_Cuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2_Cuota)
            Me.columnIVA2_TipoRE = New Global.System.Data.DataColumn("IVA2_TipoRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2_TipoRE)
            Me.columnIVA2_CuotaRE = New Global.System.Data.DataColumn("IVA2_CuotaRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2_CuotaRE)
            Me.columnIVA3_Tipo = New Global.System.Data.DataColumn("IVA3_Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3_Tipo)
            Me.columnIVA3_Base = New Global.System.Data.DataColumn("IVA3_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3_Base)
            Me.columnIVA3_Cuota = New Global.System.Data.DataColumn("IVA3_Cuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3_Cuota)
            Me.columnIVA3_TipoRE = New Global.System.Data.DataColumn("IVA3_TipoRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3_TipoRE)
            Me.columnIVA3_CuotaRE = New Global.System.Data.DataColumn("IVA3_CuotaRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3_CuotaRE)
            Me.columnIVA4_Tipo = New Global.System.Data.DataColumn("IVA4_Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4_Tipo)
            Me.columnIVA4_Base = New Global.System.Data.DataColumn("IVA4_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4_Base)
            Me.columnIVA4_Cuota = New Global.System.Data.DataColumn("IVA4_Cuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4_Cuota)
            Me.columnIVA4_TipoRE = New Global.System.Data.DataColumn("IVA4_TipoRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4_TipoRE)
            Me.columnIVA4_CuotaRE = New Global.System.Data.DataColumn("IVA4_CuotaRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4_CuotaRE)
            Me.columnIVA5_Tipo = New Global.System.Data.DataColumn("IVA5_Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5_Tipo)
            Me.columnIVA5_Base = New Global.System.Data.DataColumn("IVA5_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5_Base)
            Me.columnIVA5_Cuota = New Global.System.Data.DataColumn("IVA5_Cuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5_Cuota)
            Me.columnIVA5_TipoRE = New Global.System.Data.DataColumn("IVA5_TipoRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5_TipoRE)
            Me.columnIVA5_CuotaRE = New Global.System.Data.DataColumn("IVA5_CuotaRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5_CuotaRE)
            ' ModoPruebas, NIF_NoCensado and PrestacionServicio are Boolean. TipoDocumento_Cliente
            ' and CodigoPaisResidencia_Cliente are Integer, matching the typed row properties that
            ' read them.
            Me.columnModoPruebas = New Global.System.Data.DataColumn("ModoPruebas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoPruebas)
            Me.columnNIF_NoCensado = New Global.System.Data.DataColumn("NIF_NoCensado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF_NoCensado)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.columnCodigoPaisResidencia_Cliente = New Global.System.Data.DataColumn("CodigoPaisResidencia_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPaisResidencia_Cliente)
            Me.columnPrestacionServicio = New Global.System.Data.DataColumn("PrestacionServicio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrestacionServicio)
            ' The unique constraint is added last because it refers to column fields created
            ' above. The true flag makes Perfil, ID_Factura and Agrupada the primary key, which
            ' also disallows nulls in them. For example, (1, "A1", False) and (1, "A1", True) can
            ' both exist, but a second (1, "A1", False) throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnID_Factura, Me.columnAgrupada}, true))
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema, typed through NewRowFromBuilder. It is
        ''' not part of the table until AddSII_FacturasEmitidasRow, so key values can be set first.
        ''' </summary>
        Public Function NewSII_FacturasEmitidasRow() As SII_FacturasEmitidasRow
            Return CType(Me.NewRow,SII_FacturasEmitidasRow)
        End Function

        ''' <summary>
        ''' The primary key is checked when the row is added. A row whose Perfil, ID_Factura or
        ''' Agrupada is null, or whose three values match an existing row, makes this throw, and the
        ''' row is not added.
        ''' </summary>
        Public Sub AddSII_FacturasEmitidasRow(ByVal row As SII_FacturasEmitidasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Every row the base class builds for this table goes through here. That is why the casts
        ''' in Item and NewSII_FacturasEmitidasRow, and the table cast in the row constructor, hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SII_FacturasEmitidasRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base table, so row arrays it creates are of the typed class
        ''' rather than plain DataRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SII_FacturasEmitidasRow)
        End Function
    End Class

    Partial Public Class SII_FacturasEmitidasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached once in the constructor, so each typed property reaches its column object through
        ''' this field instead of casting Me.Table on every access.
        ''' </summary>
        Private tableSII_FacturasEmitidas As SII_FacturasEmitidasDataTable

        ''' <summary>
        ''' Friend, so rows come only from code in this assembly, in practice from the table's
        ''' NewRowFromBuilder. The builder supplies the owning table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder belongs to a SII_FacturasEmitidasDataTable, so this cast holds for every
            ' row built by NewRowFromBuilder.
            Me.tableSII_FacturasEmitidas = CType(Me.Table,SII_FacturasEmitidasDataTable)
        End Sub

        ''' <summary>
        ''' Reads the stored value and casts it to String. When the column holds DBNull, the cast
        ''' throws InvalidCastException, which is turned into a StrongTypingException carrying the
        ''' original as its inner exception. Testing IsNull on the column first avoids the
        ''' exception.
        ''' </summary>
        Public Property ContraparteNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_FacturasEmitidas.ContraparteNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContraparteNIF' in table 'SII_FacturasEmitidas' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing here stores DBNull in the column, so a later read of this
                ' property throws StrongTypingException instead of returning Nothing.
                Me(Me.tableSII_FacturasEmitidas.ContraparteNIFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read rule as ContraparteNIF. A value is returned only when one is stored, and
        ''' DBNull surfaces as StrongTypingException.
        ''' </summary>
        Public Property ContraparteRazon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_FacturasEmitidas.ContraparteRazonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContraparteRazon' in table 'SII_FacturasEmitidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_FacturasEmitidas.ContraparteRazonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The column is typed Integer, so a stored value casts directly. An empty column holds
        ''' DBNull, which is not 0, and reading it throws StrongTypingException rather than yielding
        ''' a default.
        ''' </summary>
        Public Property TipoDocumento_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSII_FacturasEmitidas.TipoDocumento_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento_Cliente' in table 'SII_FacturasEmitidas' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataColumn converts the assigned value to Integer on store. A value it
                ' cannot convert makes the assignment throw, and the row keeps its previous value.
                Me(Me.tableSII_FacturasEmitidas.TipoDocumento_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as TipoDocumento_Client: Integer on read, and DBNull becomes
        ''' StrongTypingException. Callers needing an "unknown" state must test for null before
        ''' reading.
        ''' </summary>
        Public Property CodigoPaisResidencia_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSII_FacturasEmitidas.CodigoPaisResidencia_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPaisResidencia_Cliente' in table 'SII_FacturasEmitidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_FacturasEmitidas.CodigoPaisResidencia_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read. An unset column does not read as False; it throws StrongTypingException.
        ''' Only a stored True or False is returned.
        ''' </summary>
        Public Property NIF_NoCensado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSII_FacturasEmitidas.NIF_NoCensadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF_NoCensado' in table 'SII_FacturasEmitidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_FacturasEmitidas.NIF_NoCensadoColumn) = value
            End Set
        End Property
    End Class
End Class
