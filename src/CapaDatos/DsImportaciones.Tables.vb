Option Strict Off
Option Explicit On

' Typed DataSet DsImportaciones: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsImportaciones

    ''' <summary>
    ''' Signature for handlers that receive DTImportRow notifications: sender is the table that
    ''' raises the event, and e carries the typed row together with its DataRowAction.
    ''' </summary>
    Public Delegate Sub DTImportRowChangeEventHandler(ByVal sender As Object, ByVal e As DTImportRowChangeEvent)

    ''' <summary>
    ''' Delegate type of the four DTGalnetor events on DTGalnetorDataTable. The OnRow overrides
    ''' invoke it with Me as sender, after the base table has already raised its untyped event.
    ''' </summary>
    Public Delegate Sub DTGalnetorRowChangeEventHandler(ByVal sender As Object, ByVal e As DTGalnetorRowChangeEvent)

    ''' <summary>
    ''' Delegate type of the DTZensalix events. Handlers receive the row already cast to
    ''' DTZensalixRow, so they can read typed properties without casting DataRowChangeEventArgs.Row
    ''' themselves.
    ''' </summary>
    Public Delegate Sub DTZensalixRowChangeEventHandler(ByVal sender As Object, ByVal e As DTZensalixRowChangeEvent)

    ''' <summary>
    ''' Delegate type of the DTZensalix2 events, raised from DTZensalix2DataTable's four OnRow
    ''' overrides.
    ''' </summary>
    Public Delegate Sub DTZensalix2RowChangeEventHandler(ByVal sender As Object, ByVal e As DTZensalix2RowChangeEvent)

    ''' <summary>
    ''' Delegate type of the DTTeldalin events. Its shape matches the DTGalnetor delegate, but each
    ''' table raises only its own type, so one handler cannot be wired to both without a second
    ''' method.
    ''' </summary>
    Public Delegate Sub DTTeldalinRowChangeEventHandler(ByVal sender As Object, ByVal e As DTTeldalinRowChangeEvent)

    ''' <summary>
    ''' Delegate type of the DTZensalix3 events. The event argument carries a DTZensalix3Row, whose
    ''' properties can be tested with the IsNull helpers before being read.
    ''' </summary>
    Public Delegate Sub DTZensalix3RowChangeEventHandler(ByVal sender As Object, ByVal e As DTZensalix3RowChangeEvent)

    ''' <summary>
    ''' Delegate type of the DTZensalix4 events, raised with a DTZensalix4RowChangeEvent built from
    ''' the base notification.
    ''' </summary>
    Public Delegate Sub DTZensalix4RowChangeEventHandler(ByVal sender As Object, ByVal e As DTZensalix4RowChangeEvent)

    ''' <summary>
    ''' Delegate type of the DTGalnetor2 events. DTGalnetor2 has IvaSS and a different column order
    ''' from DTGalnetor, so their rows and handlers are not interchangeable.
    ''' </summary>
    Public Delegate Sub DTGalnetor2RowChangeEventHandler(ByVal sender As Object, ByVal e As DTGalnetor2RowChangeEvent)

    ''' <summary>
    ''' Delegate type of the DTZensalix5 events. Its rows share the column set and order of
    ''' DTZensalix4, but the row classes are still distinct types.
    ''' </summary>
    Public Delegate Sub DTZensalix5RowChangeEventHandler(ByVal sender As Object, ByVal e As DTZensalix5RowChangeEvent)

    Partial Public Class DTImportDataTable

        ''' <summary>
        ''' Returns the column behind Codigo. The Codigo row property indexes the row with this
        ''' object and casts the cell to Integer, so the accessor and the property must name the
        ''' same column object.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' Column read by the Rapport row property as Boolean. Because that getter throws on
        ''' DBNull, a caller can pass this column to DataRow.IsNull first to test the cell.
        ''' </summary>
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroRapport, read as String. A DBNull cell makes the row property throw
        ''' StrongTypingException instead of returning Nothing.
        ''' </summary>
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreFamilias column object so code can reach its cells through the row
        ''' indexer, for example row(table.SobreFamiliasColumn).
        ''' </summary>
        Public ReadOnly Property SobreFamiliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreFamilias
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroFamilias, which the row property casts to String.
        ''' </summary>
        Public ReadOnly Property FicheroFamiliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroFamilias
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreSubfamilias column object for direct indexer access on DTImport rows.
        ''' </summary>
        Public ReadOnly Property SobreSubfamiliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreSubfamilias
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroSubfamilias, read as String by its row property.
        ''' </summary>
        Public ReadOnly Property FicheroSubfamiliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroSubfamilias
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreDepartamentos column object for indexer access on DTImport rows.
        ''' </summary>
        Public ReadOnly Property SobreDepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreDepartamentos
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroDepartamentos, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroDepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroDepartamentos
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreAlternativos column object for indexer access on DTImport rows.
        ''' </summary>
        Public ReadOnly Property SobreAlternativosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreAlternativos
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroAlternativos, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroAlternativosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroAlternativos
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtCrearIVAC, read as Boolean. It is a separate column from ArtCrearIVAV,
        ''' and each row property looks its cell up by its own column object, so swapping the two
        ''' accessors would swap the two flags without any error.
        ''' </summary>
        Public ReadOnly Property ArtCrearIVACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtCrearIVAC
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtCrearFamilia, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtCrearFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtCrearFamilia
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtCrearSubfamilia, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtCrearSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtCrearSubfamilia
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtCrearDepartamento, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtCrearDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtCrearDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroArticulos, read as String. It is distinct from FicheroArticulosTyC
        ''' further down.
        ''' </summary>
        Public ReadOnly Property FicheroArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroArticulos
            End Get
        End Property

        ''' <summary>
        ''' Column behind AlbaCCrearAlmacen, read as Boolean.
        ''' </summary>
        Public ReadOnly Property AlbaCCrearAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCCrearAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Column behind AlbaCCrearIVA, read as Boolean.
        ''' </summary>
        Public ReadOnly Property AlbaCCrearIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCCrearIVA
            End Get
        End Property

        ''' <summary>
        ''' Column behind AlbaCTipoActualiz, one of the three columns that DTImportRow reads as
        ''' Integer rather than Boolean or String.
        ''' </summary>
        Public ReadOnly Property AlbaCTipoActualizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCTipoActualiz
            End Get
        End Property

        ''' <summary>
        ''' Column behind AlbaCUdSup, read as Boolean.
        ''' </summary>
        Public ReadOnly Property AlbaCUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCUdSup
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroAlbaC, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Column behind Separador, read as String. An empty string in the cell is returned as is;
        ''' only DBNull makes the getter throw.
        ''' </summary>
        Public ReadOnly Property SeparadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador
            End Get
        End Property

        ''' <summary>
        ''' Column behind TipoArticulos, read as Integer by the row property.
        ''' </summary>
        Public ReadOnly Property TipoArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoArticulos
            End Get
        End Property

        ''' <summary>
        ''' Column behind SobreClientes, read as Boolean.
        ''' </summary>
        Public ReadOnly Property SobreClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreClientes
            End Get
        End Property

        ''' <summary>
        ''' Column behind CliCrearFP, read as Boolean. It is declared before CliCrearCP, while
        ''' ProvCrearCP comes before ProvCrearFP; order here does not matter because rows look cells
        ''' up by column object, not by position.
        ''' </summary>
        Public ReadOnly Property CliCrearFPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliCrearFP
            End Get
        End Property

        ''' <summary>
        ''' Column behind CliCrearCP, read as Boolean.
        ''' </summary>
        Public ReadOnly Property CliCrearCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliCrearCP
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroClientes, read as String. It is separate from FicheroClientesSDO.
        ''' </summary>
        Public ReadOnly Property FicheroClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroClientes
            End Get
        End Property

        ''' <summary>
        ''' Column behind SobreProveedores, read as Boolean.
        ''' </summary>
        Public ReadOnly Property SobreProveedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreProveedores
            End Get
        End Property

        ''' <summary>
        ''' Column behind ProvCrearCP, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ProvCrearCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvCrearCP
            End Get
        End Property

        ''' <summary>
        ''' Column behind ProvCrearFP, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ProvCrearFPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvCrearFP
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroProveedores, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroProveedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroProveedores
            End Get
        End Property

        ''' <summary>
        ''' Column behind SobreCamareros, read as Boolean.
        ''' </summary>
        Public ReadOnly Property SobreCamarerosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreCamareros
            End Get
        End Property

        ''' <summary>
        ''' Column behind CamCrearCP, read as Boolean.
        ''' </summary>
        Public ReadOnly Property CamCrearCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamCrearCP
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroCamareros, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroCamarerosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroCamareros
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtCrearIVAV, read as Boolean. It pairs with ArtCrearIVAC above.
        ''' </summary>
        Public ReadOnly Property ArtCrearIVAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtCrearIVAV
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtCrearProveedor, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtCrearProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtCrearProveedor
            End Get
        End Property

        ''' <summary>
        ''' Column behind AlbaCPedirConfirm, read as Boolean.
        ''' </summary>
        Public ReadOnly Property AlbaCPedirConfirmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCPedirConfirm
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroClientesSDO, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroClientesSDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroClientesSDO
            End Get
        End Property

        ''' <summary>
        ''' Column behind SobreClientesSDO, read as Boolean.
        ''' </summary>
        Public ReadOnly Property SobreClientesSDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreClientesSDO
            End Get
        End Property

        ''' <summary>
        ''' Column behind ClientesSDOCrearCP, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ClientesSDOCrearCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientesSDOCrearCP
            End Get
        End Property

        ''' <summary>
        ''' Column behind ClientesSDOCrearCalle, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ClientesSDOCrearCalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientesSDOCrearCalle
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtCrearDescrAbrev, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtCrearDescrAbrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtCrearDescrAbrev
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtCrearDescrGraf, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtCrearDescrGrafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtCrearDescrGraf
            End Get
        End Property

        ''' <summary>
        ''' Column behind SobrePuntos, read as Boolean.
        ''' </summary>
        Public ReadOnly Property SobrePuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobrePuntos
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroPuntos, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroPuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroPuntos
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobrePoblaciones column object for indexer access on DTImport rows.
        ''' </summary>
        Public ReadOnly Property SobrePoblacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobrePoblaciones
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroPoblaciones, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroPoblacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroPoblaciones
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtInventariable, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtInventariableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtInventariable
            End Get
        End Property

        ''' <summary>
        ''' Column behind AlbaCCambioUPC, read as Boolean.
        ''' </summary>
        Public ReadOnly Property AlbaCCambioUPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCCambioUPC
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroArticulosTyC, read as String. It heads the group of TyC columns
        ''' that mirror the Art columns above under separate names.
        ''' </summary>
        Public ReadOnly Property FicheroArticulosTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroArticulosTyC
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtTyCCrearIVAC, read as Boolean. It is independent of ArtCrearIVAC, so
        ''' setting one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property ArtTyCCrearIVACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtTyCCrearIVAC
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtTyCCrearIVAV, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtTyCCrearIVAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtTyCCrearIVAV
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtTyCCrearProveedor, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtTyCCrearProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtTyCCrearProveedor
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtTyCCrearFamilia, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtTyCCrearFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtTyCCrearFamilia
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtTyCCrearSubfamilia, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtTyCCrearSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtTyCCrearSubfamilia
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtTyCCrearDepartamento, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtTyCCrearDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtTyCCrearDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroSITyC, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroSITyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroSITyC
            End Get
        End Property

        ''' <summary>
        ''' Column behind SICrearAlmacenTyC, read as Boolean.
        ''' </summary>
        Public ReadOnly Property SICrearAlmacenTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSICrearAlmacenTyC
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtArticuloTPV, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtArticuloTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtArticuloTPV
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtPrecioModif, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtPrecioModifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtPrecioModif
            End Get
        End Property

        ''' <summary>
        ''' Column behind ArtVendible, read as Boolean.
        ''' </summary>
        Public ReadOnly Property ArtVendibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtVendible
            End Get
        End Property

        ''' <summary>
        ''' Column behind CrearMinMax, read as Boolean.
        ''' </summary>
        Public ReadOnly Property CrearMinMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrearMinMax
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroMinMax, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroMinMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroMinMax
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreZonas column object for indexer access on DTImport rows.
        ''' </summary>
        Public ReadOnly Property SobreZonasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreZonas
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroZonas, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroZonasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroZonas
            End Get
        End Property

        ''' <summary>
        ''' Column behind SobreCalles, read as Boolean.
        ''' </summary>
        Public ReadOnly Property SobreCallesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreCalles
            End Get
        End Property

        ''' <summary>
        ''' Column behind CallesCPCrear, read as Boolean.
        ''' </summary>
        Public ReadOnly Property CallesCPCrearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallesCPCrear
            End Get
        End Property

        ''' <summary>
        ''' Column behind FicheroCalles, read as String.
        ''' </summary>
        Public ReadOnly Property FicheroCallesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroCalles
            End Get
        End Property

        ''' <summary>
        ''' Column behind CallesZonaCrear, read as Boolean.
        ''' </summary>
        Public ReadOnly Property CallesZonaCrearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallesZonaCrear
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. The value comes straight from
        ''' Rows, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Equals Rows.Count, so Count - 1 is the highest valid index for the default Item
                ' property below.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer, so table(0) returns the first row already typed as DTImportRow. An
        ''' index below 0 or at or above Count makes the Rows collection throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTImportRow
            Get
                ' The cast succeeds only if every row in Rows is a DTImportRow; DTImportRow's
                ' constructor is Friend and takes the DataRowBuilder that the DataTable supplies
                ' when it creates rows.
                Return CType(Me.Rows(index),DTImportRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row built for this table. Rows.Add throws if the row already belongs to a table,
        ''' and adding it commits it with DataRowAction.Add.
        ''' </summary>
        Public Overloads Sub AddDTImportRow(ByVal row As DTImportRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class DTImportRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table, cached once in the constructor so every property
        ''' can reach the column accessors without casting Me.Table on each read or write.
        ''' </summary>
        Private tableDTImport As DTImportDataTable

        ''' <summary>
        ''' Friend constructor: the DataRowBuilder comes from the DataTable when it creates a row,
        ''' so outside code cannot build a DTImportRow on its own.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by MyBase.New(rb). The cast assumes the row is being built
            ' for a DTImportDataTable; any other table type would throw InvalidCastException here.
            Me.tableDTImport = CType(Me.Table,DTImportDataTable)
        End Sub

        ''' <summary>
        ''' Codigo as Integer. A cell holding 7 returns 7; a DBNull cell cannot be converted, so the
        ''' getter throws StrongTypingException instead of returning 0.
        ''' </summary>
        Public Property Codigo() As Integer
            Get
                Try 
                    ' CType on the boxed cell goes through Visual Basic runtime conversion. DBNull
                    ' has no conversion to Integer, which raises the InvalidCastException caught
                    ' below.
                    Return CType(Me(Me.tableDTImport.CodigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original cast error is kept as the inner exception, so a caller catching
                    ' StrongTypingException can still reach the conversion message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the row indexer. For a row already in the table this raises the
                ' column-change and row-change notifications, and the value is converted to the
                ' column's DataType on the way in.
                Me(Me.tableDTImport.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rapport as Boolean. Reading a DBNull cell throws StrongTypingException, and the setter
        ''' stores True or False through the indexer.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroRapport as String. An empty string is a valid value and is returned unchanged;
        ''' only DBNull makes the getter throw.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroFamilias as String: read the same way as the other String properties here, and
        ''' DBNull throws.
        ''' </summary>
        Public Property FicheroFamilias() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroFamiliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroFamilias' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroFamiliasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroSubfamilias as String. The setter stores the text as given; assigning an empty
        ''' string keeps the cell non-null, so later reads do not throw.
        ''' </summary>
        Public Property FicheroSubfamilias() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroSubfamiliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroSubfamilias' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroSubfamiliasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroDepartamentos as String, with the same DBNull rule as the other String
        ''' properties.
        ''' </summary>
        Public Property FicheroDepartamentos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroDepartamentosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroDepartamentos' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroDepartamentosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroAlternativos as String.
        ''' </summary>
        Public Property FicheroAlternativos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroAlternativosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroAlternativos' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroAlternativosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtCrearIVAC as Boolean. It reads the ArtCrearIVAC column only, never ArtCrearIVAV, even
        ''' though both feed similar options.
        ''' </summary>
        Public Property ArtCrearIVAC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtCrearIVACColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtCrearIVAC' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtCrearIVACColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtCrearFamilia as Boolean. DBNull throws StrongTypingException rather than reading as
        ''' False.
        ''' </summary>
        Public Property ArtCrearFamilia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtCrearFamiliaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtCrearFamilia' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtCrearFamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtCrearSubfamilia as Boolean.
        ''' </summary>
        Public Property ArtCrearSubfamilia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtCrearSubfamiliaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtCrearSubfamilia' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtCrearSubfamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtCrearDepartamento as Boolean.
        ''' </summary>
        Public Property ArtCrearDepartamento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtCrearDepartamentoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtCrearDepartamento' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtCrearDepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroArticulos as String. It is separate from FicheroArticulosTyC, which has its own
        ''' column and property.
        ''' </summary>
        Public Property FicheroArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroArticulos' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCCrearAlmacen as Boolean.
        ''' </summary>
        Public Property AlbaCCrearAlmacen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.AlbaCCrearAlmacenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCCrearAlmacen' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.AlbaCCrearAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCCrearIVA as Boolean.
        ''' </summary>
        Public Property AlbaCCrearIVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.AlbaCCrearIVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCCrearIVA' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.AlbaCCrearIVAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCTipoActualiz as Integer. Callers get the stored number as is, for example 2 returns
        ''' 2; nothing here limits the range, and DBNull throws.
        ''' </summary>
        Public Property AlbaCTipoActualiz() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.AlbaCTipoActualizColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCTipoActualiz' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.AlbaCTipoActualizColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCUdSup as Boolean.
        ''' </summary>
        Public Property AlbaCUdSup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.AlbaCUdSupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCUdSup' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.AlbaCUdSupColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroAlbaC as String.
        ''' </summary>
        Public Property FicheroAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroAlbaC' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Separador as String. The text is returned exactly as stored, so a one-character value
        ''' such as ";" comes back unchanged, and an empty string is not treated as missing.
        ''' </summary>
        Public Property Separador() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.SeparadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.SeparadorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TipoArticulos as Integer. It is read through the same CType-and-catch pattern as Codigo,
        ''' so a DBNull cell throws instead of yielding 0.
        ''' </summary>
        Public Property TipoArticulos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.TipoArticulosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoArticulos' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.TipoArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreClientes as Boolean.
        ''' </summary>
        Public Property SobreClientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.SobreClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreClientes' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.SobreClientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CliCrearFP as Boolean.
        ''' </summary>
        Public Property CliCrearFP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.CliCrearFPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CliCrearFP' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.CliCrearFPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CliCrearCP as Boolean.
        ''' </summary>
        Public Property CliCrearCP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.CliCrearCPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CliCrearCP' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.CliCrearCPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroClientes as String.
        ''' </summary>
        Public Property FicheroClientes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroClientesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroClientes' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroClientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreProveedores as Boolean.
        ''' </summary>
        Public Property SobreProveedores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.SobreProveedoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreProveedores' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.SobreProveedoresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ProvCrearCP as Boolean.
        ''' </summary>
        Public Property ProvCrearCP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ProvCrearCPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvCrearCP' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ProvCrearCPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ProvCrearFP as Boolean.
        ''' </summary>
        Public Property ProvCrearFP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ProvCrearFPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvCrearFP' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ProvCrearFPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroProveedores as String.
        ''' </summary>
        Public Property FicheroProveedores() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroProveedoresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroProveedores' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroProveedoresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreCamareros as Boolean.
        ''' </summary>
        Public Property SobreCamareros() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.SobreCamarerosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreCamareros' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.SobreCamarerosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CamCrearCP as Boolean.
        ''' </summary>
        Public Property CamCrearCP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.CamCrearCPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CamCrearCP' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.CamCrearCPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroCamareros as String.
        ''' </summary>
        Public Property FicheroCamareros() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroCamarerosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroCamareros' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroCamarerosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtCrearIVAV as Boolean, read independently of ArtCrearIVAC.
        ''' </summary>
        Public Property ArtCrearIVAV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtCrearIVAVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtCrearIVAV' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtCrearIVAVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtCrearProveedor as Boolean.
        ''' </summary>
        Public Property ArtCrearProveedor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtCrearProveedorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtCrearProveedor' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtCrearProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCPedirConfirm as Boolean.
        ''' </summary>
        Public Property AlbaCPedirConfirm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.AlbaCPedirConfirmColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCPedirConfirm' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.AlbaCPedirConfirmColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroClientesSDO as String.
        ''' </summary>
        Public Property FicheroClientesSDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroClientesSDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroClientesSDO' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroClientesSDOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreClientesSDO as Boolean.
        ''' </summary>
        Public Property SobreClientesSDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.SobreClientesSDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreClientesSDO' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.SobreClientesSDOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ClientesSDOCrearCP as Boolean.
        ''' </summary>
        Public Property ClientesSDOCrearCP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ClientesSDOCrearCPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientesSDOCrearCP' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ClientesSDOCrearCPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ClientesSDOCrearCalle as Boolean.
        ''' </summary>
        Public Property ClientesSDOCrearCalle() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ClientesSDOCrearCalleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientesSDOCrearCalle' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ClientesSDOCrearCalleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtCrearDescrAbrev as Boolean.
        ''' </summary>
        Public Property ArtCrearDescrAbrev() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtCrearDescrAbrevColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtCrearDescrAbrev' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtCrearDescrAbrevColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtCrearDescrGraf as Boolean.
        ''' </summary>
        Public Property ArtCrearDescrGraf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtCrearDescrGrafColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtCrearDescrGraf' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtCrearDescrGrafColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobrePuntos as Boolean.
        ''' </summary>
        Public Property SobrePuntos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.SobrePuntosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobrePuntos' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.SobrePuntosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroPuntos as String.
        ''' </summary>
        Public Property FicheroPuntos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroPuntosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroPuntos' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroPuntosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroPoblaciones as String.
        ''' </summary>
        Public Property FicheroPoblaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroPoblacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroPoblaciones' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroPoblacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtInventariable as Boolean.
        ''' </summary>
        Public Property ArtInventariable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtInventariableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtInventariable' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtInventariableColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCCambioUPC as Boolean.
        ''' </summary>
        Public Property AlbaCCambioUPC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.AlbaCCambioUPCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCCambioUPC' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.AlbaCCambioUPCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroArticulosTyC as String, stored in its own column apart from FicheroArticulos.
        ''' </summary>
        Public Property FicheroArticulosTyC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroArticulosTyCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroArticulosTyC' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroArticulosTyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtTyCCrearIVAC as Boolean. Writing it leaves ArtCrearIVAC untouched, since each reads
        ''' and writes a different column object.
        ''' </summary>
        Public Property ArtTyCCrearIVAC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtTyCCrearIVACColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtTyCCrearIVAC' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtTyCCrearIVACColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtTyCCrearIVAV as Boolean.
        ''' </summary>
        Public Property ArtTyCCrearIVAV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtTyCCrearIVAVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtTyCCrearIVAV' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtTyCCrearIVAVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtTyCCrearProveedor as Boolean.
        ''' </summary>
        Public Property ArtTyCCrearProveedor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtTyCCrearProveedorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtTyCCrearProveedor' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtTyCCrearProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtTyCCrearFamilia as Boolean.
        ''' </summary>
        Public Property ArtTyCCrearFamilia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtTyCCrearFamiliaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtTyCCrearFamilia' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtTyCCrearFamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtTyCCrearSubfamilia as Boolean.
        ''' </summary>
        Public Property ArtTyCCrearSubfamilia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtTyCCrearSubfamiliaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtTyCCrearSubfamilia' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtTyCCrearSubfamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtTyCCrearDepartamento as Boolean.
        ''' </summary>
        Public Property ArtTyCCrearDepartamento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtTyCCrearDepartamentoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtTyCCrearDepartamento' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtTyCCrearDepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroSITyC as String.
        ''' </summary>
        Public Property FicheroSITyC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroSITyCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroSITyC' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroSITyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SICrearAlmacenTyC as Boolean.
        ''' </summary>
        Public Property SICrearAlmacenTyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.SICrearAlmacenTyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SICrearAlmacenTyC' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.SICrearAlmacenTyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtArticuloTPV as Boolean.
        ''' </summary>
        Public Property ArtArticuloTPV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtArticuloTPVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtArticuloTPV' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtArticuloTPVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtPrecioModif as Boolean.
        ''' </summary>
        Public Property ArtPrecioModif() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtPrecioModifColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtPrecioModif' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtPrecioModifColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtVendible as Boolean.
        ''' </summary>
        Public Property ArtVendible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.ArtVendibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtVendible' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.ArtVendibleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CrearMinMax as Boolean.
        ''' </summary>
        Public Property CrearMinMax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.CrearMinMaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrearMinMax' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.CrearMinMaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroMinMax as String.
        ''' </summary>
        Public Property FicheroMinMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroMinMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroMinMax' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroMinMaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroZonas as String.
        ''' </summary>
        Public Property FicheroZonas() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroZonasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroZonas' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroZonasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreCalles as Boolean.
        ''' </summary>
        Public Property SobreCalles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.SobreCallesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreCalles' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.SobreCallesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CallesCPCrear as Boolean.
        ''' </summary>
        Public Property CallesCPCrear() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.CallesCPCrearColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallesCPCrear' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.CallesCPCrearColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroCalles as String.
        ''' </summary>
        Public Property FicheroCalles() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.FicheroCallesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroCalles' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.FicheroCallesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CallesZonaCrear as Boolean, the last DTImportRow property. It follows the same
        ''' DBNull-throws rule as the rest.
        ''' </summary>
        Public Property CallesZonaCrear() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTImport.CallesZonaCrearColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallesZonaCrear' in table 'DTImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTImport.CallesZonaCrearColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' EventArgs that pair a DTImportRow with the DataRowAction that triggered the notification.
    ''' Both values are fixed at construction and exposed read-only.
    ''' </summary>
    Public Class DTImportRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Row the notification is about; it is the same object as the table's row, not a copy, so
        ''' reading its properties gives the current values.
        ''' </summary>
        Private eventRow As DTImportRow

        ''' <summary>
        ''' What happened to the row, for example DataRowAction.Add, Change or Delete, as passed in
        ''' by whoever raises the event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments as given. No null check is made, so a Nothing row is kept and
        ''' returned by Row.
        ''' </summary>
        Public Sub New(ByVal row As DTImportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers, which saves them the cast from DataRow.
        ''' </summary>
        Public ReadOnly Property Row() As DTImportRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTGalnetorDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTGalnetorRow)

        ''' <summary>
        ''' AlbaCAlmacen column, Decimal. InitClass adds it first, so its ordinal is 0 in a table
        ''' built by the parameterless constructor; InitVars can rebind it by name.
        ''' </summary>
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCProveedor column, Decimal, ordinal 1 in InitClass order.
        ''' </summary>
        Private columnAlbaCProveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtDepartamento column, Decimal, ordinal 2.
        ''' </summary>
        Private columnArtDepartamento As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtFamilia column, Decimal, ordinal 3.
        ''' </summary>
        Private columnArtFamilia As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtSubfamilia column, Decimal, ordinal 4.
        ''' </summary>
        Private columnArtSubfamilia As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroAlbaC column, String, ordinal 5.
        ''' </summary>
        Private columnFicheroAlbaC As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroAlternativos column, String, ordinal 6.
        ''' </summary>
        Private columnFicheroAlternativos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroArticulos column, String, ordinal 7.
        ''' </summary>
        Private columnFicheroArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroOfertas column, String, ordinal 8.
        ''' </summary>
        Private columnFicheroOfertas As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroRapport column, String, ordinal 9.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaE column, Decimal, ordinal 10. It is the first of the four Iva columns, which
        ''' InitClass adds in the order E, L, N, R.
        ''' </summary>
        Private columnIvaE As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaL column, Decimal, ordinal 11.
        ''' </summary>
        Private columnIvaL As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaN column, Decimal, ordinal 12.
        ''' </summary>
        Private columnIvaN As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaR column, Decimal, ordinal 13.
        ''' </summary>
        Private columnIvaR As Global.System.Data.DataColumn

        ''' <summary>
        ''' Rapport column, Boolean, ordinal 14.
        ''' </summary>
        Private columnRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' SobreArticulos column, Boolean, ordinal 15, the last of the sixteen columns: nine
        ''' Decimal, five String and two Boolean.
        ''' </summary>
        Private columnSobreArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the full schema: names the table "DTGalnetor", then creates all sixteen columns
        ''' between BeginInit and EndInit, so the table counts as initialized only once every column
        ''' exists.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The name is set before any column is added; it is the name the table carries inside
            ' a DataSet and in the XML it writes.
            Me.TableName = "DTGalnetor"
            ' BeginInit and EndInit bracket the column setup in InitClass, following the
            ' ISupportInitialize pattern that DataTable implements.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing DataTable but adds no columns. The column
        ''' fields stay Nothing until InitVars runs against a Columns collection that holds the
        ''' expected names. The source table must belong to a DataSet, because table.DataSet is
        ''' dereferenced below.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when the source table differs from its DataSet's setting; when they
            ' match, this table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names: "es-ES" against "en-US" differ and the
            ' source locale is copied, while equal names leave this table's locale as it is.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The XML namespace follows the same rule: it is copied only where it differs from the
            ' DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the AlbaCAlmacen field. If neither InitClass nor InitVars has set it, this
        ''' returns Nothing, and the row property that indexes with it then fails on its first read
        ''' or write.
        ''' </summary>
        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCProveedor column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtDepartamento column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtFamilia column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtFamilia
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtSubfamilia column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtSubfamilia
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroAlbaC column, String.
        ''' </summary>
        Public ReadOnly Property FicheroAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroAlternativos column, String.
        ''' </summary>
        Public ReadOnly Property FicheroAlternativosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroAlternativos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroArticulos column, String.
        ''' </summary>
        Public ReadOnly Property FicheroArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroOfertas column, String.
        ''' </summary>
        Public ReadOnly Property FicheroOfertasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroOfertas
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroRapport column, String.
        ''' </summary>
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaE column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaE
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaL column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaL
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaN column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaN
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaR column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaR
            End Get
        End Property

        ''' <summary>
        ''' Returns the Rapport column, Boolean.
        ''' </summary>
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreArticulos column, Boolean.
        ''' </summary>
        Public ReadOnly Property SobreArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreArticulos
            End Get
        End Property

        ''' <summary>
        ''' Hidden from designer property grids. Because it reads Rows.Count, rows marked Deleted
        ''' but not yet accepted are still included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer returning the row already typed. It works because NewRowFromBuilder
        ''' makes every row of this table a DTGalnetorRow. An index outside 0 to Count - 1 throws
        ''' from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTGalnetorRow
            Get
                Return CType(Me.Rows(index),DTGalnetorRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging before a row change is committed, after the base class has
        ''' raised its untyped RowChanging.
        ''' </summary>
        Public Event DTGalnetorRowChanging As DTGalnetorRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged once a row change has been committed, for example Action Add
        ''' after AddDTGalnetorRow.
        ''' </summary>
        Public Event DTGalnetorRowChanged As DTGalnetorRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleting before a row is deleted.
        ''' </summary>
        Public Event DTGalnetorRowDeleting As DTGalnetorRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleted after a row is deleted. The row object is still passed, but its
        ''' RowState has changed by then.
        ''' </summary>
        Public Event DTGalnetorRowDeleted As DTGalnetorRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewDTGalnetorRow. Rows.Add rejects a row that already belongs to a
        ''' table, and a successful add goes through OnRowChanging and OnRowChanged with Action Add.
        ''' </summary>
        Public Overloads Sub AddDTGalnetorRow(ByVal row As DTGalnetorRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Copies the schema without the rows, then runs InitVars on the copy so its column fields
        ''' point to the copy's own DataColumn objects.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the new table through CreateInstance, which is why the cast to
            ' DTGalnetorDataTable succeeds.
            Dim cln As DTGalnetorDataTable = CType(MyBase.Clone,DTGalnetorDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory that the base class uses whenever it needs a new empty table of this type, as in
        ''' Clone. It uses the parameterless constructor, so the new table starts with the sixteen
        ''' columns.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTGalnetorDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. A name that is not in Columns gives Nothing for that
        ''' field rather than an error, and the failure only appears later, on first use of the
        ''' matching row property.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnArtDepartamento = MyBase.Columns("ArtDepartamento")
            Me.columnArtFamilia = MyBase.Columns("ArtFamilia")
            Me.columnArtSubfamilia = MyBase.Columns("ArtSubfamilia")
            Me.columnFicheroAlbaC = MyBase.Columns("FicheroAlbaC")
            Me.columnFicheroAlternativos = MyBase.Columns("FicheroAlternativos")
            Me.columnFicheroArticulos = MyBase.Columns("FicheroArticulos")
            Me.columnFicheroOfertas = MyBase.Columns("FicheroOfertas")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnIvaE = MyBase.Columns("IvaE")
            Me.columnIvaL = MyBase.Columns("IvaL")
            Me.columnIvaN = MyBase.Columns("IvaN")
            Me.columnIvaR = MyBase.Columns("IvaR")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnSobreArticulos = MyBase.Columns("SobreArticulos")
        End Sub

        ''' <summary>
        ''' Creates each column with its name, type and MappingType.Element, which writes it as a
        ''' child element in XML, and adds it at once, so the order of the Add calls fixes the
        ''' ordinals listed on the fields. No default value, expression or AllowDBNull setting is
        ''' given, so every cell of a new row starts as DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' Nothing as the third argument means the column has no expression and stores values
            ' rather than computing them.
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnArtDepartamento = New Global.System.Data.DataColumn("ArtDepartamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtDepartamento)
            Me.columnArtFamilia = New Global.System.Data.DataColumn("ArtFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtFamilia)
            Me.columnArtSubfamilia = New Global.System.Data.DataColumn("ArtSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtSubfamilia)
            ' First of the five String columns. Each keeps text exactly as assigned, including an
            ' empty string, which is distinct from DBNull.
            Me.columnFicheroAlbaC = New Global.System.Data.DataColumn("FicheroAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroAlbaC)
            Me.columnFicheroAlternativos = New Global.System.Data.DataColumn("FicheroAlternativos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroAlternativos)
            Me.columnFicheroArticulos = New Global.System.Data.DataColumn("FicheroArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroArticulos)
            Me.columnFicheroOfertas = New Global.System.Data.DataColumn("FicheroOfertas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroOfertas)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            ' The four Iva columns are Decimal: a value such as 21 assigned through IvaN is stored
            ' as 21D and read back as Decimal.
            Me.columnIvaE = New Global.System.Data.DataColumn("IvaE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaE)
            Me.columnIvaL = New Global.System.Data.DataColumn("IvaL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaL)
            Me.columnIvaN = New Global.System.Data.DataColumn("IvaN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaN)
            Me.columnIvaR = New Global.System.Data.DataColumn("IvaR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaR)
            ' Rapport and SobreArticulos are the only Boolean columns of this table.
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnSobreArticulos = New Global.System.Data.DataColumn("SobreArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreArticulos)
        End Sub

        ''' <summary>
        ''' Returns a new detached row with this table's schema. It is not in Rows until
        ''' AddDTGalnetorRow is called, and all of its cells are DBNull until set.
        ''' </summary>
        Public Function NewDTGalnetorRow() As DTGalnetorRow
            ' NewRow goes through NewRowFromBuilder, so the object is a DTGalnetorRow and this
            ' cast cannot fail.
            Return CType(Me.NewRow,DTGalnetorRow)
        End Function

        ''' <summary>
        ''' The base class calls this for every row it creates, which is why every row in Rows is a
        ''' DTGalnetorRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTGalnetorRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type to use when it needs the element type of this table's
        ''' rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTGalnetorRow)
        End Function

        ''' <summary>
        ''' The base call raises the untyped RowChanged first; handlers of DTGalnetorRowChanged then
        ''' receive the same row and action, already typed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' A new DTGalnetorRowChangeEvent is built on every call, even when no handler is
            ' attached.
            RaiseEvent DTGalnetorRowChanged(Me, New DTGalnetorRowChangeEvent(CType(e.Row,DTGalnetorRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same ordering on the changing side: untyped RowChanging first, then
        ''' DTGalnetorRowChanging.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTGalnetorRowChanging(Me, New DTGalnetorRowChangeEvent(CType(e.Row,DTGalnetorRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted notification, forwarded after the base event has run.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTGalnetorRowDeleted(Me, New DTGalnetorRowChangeEvent(CType(e.Row,DTGalnetorRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting notification, forwarded after the base event has run.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTGalnetorRowDeleting(Me, New DTGalnetorRowChangeEvent(CType(e.Row,DTGalnetorRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, like Delete followed by
        ''' AcceptChanges on that row, so no Deleted row is left for a later database update to act
        ''' on. The deleting and deleted notifications still fire.
        ''' </summary>
        Public Sub RemoveDTGalnetorRow(ByVal row As DTGalnetorRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTGalnetorRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table, cached by the constructor; every property below reads its column
        ''' objects from here.
        ''' </summary>
        Private tableDTGalnetor As DTGalnetorDataTable

        ''' <summary>
        ''' Reached only through the DataRowBuilder that DTGalnetorDataTable.NewRowFromBuilder
        ''' passes in.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by MyBase.New(rb), so this cast runs against the table that
            ' created the row.
            Me.tableDTGalnetor = CType(Me.Table,DTGalnetorDataTable)
        End Sub

        ''' <summary>
        ''' AlbaCAlmacen as Decimal. After row.AlbaCAlmacen = 2 the getter returns 2D; on a fresh
        ''' row from NewDTGalnetorRow the cell is DBNull and the getter throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    ' The cell is boxed as Decimal because InitClass typed the column that way, so
                    ' CType only unboxes here; only DBNull reaches the Catch.
                    Return CType(Me(Me.tableDTGalnetor.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and table, and the original
                    ' InvalidCastException is passed on as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment goes through the row indexer, so the usual column-change and
                ' row-change notifications reach the overrides on DTGalnetorDataTable.
                Me(Me.tableDTGalnetor.AlbaCAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCProveedor as Decimal; it throws StrongTypingException while the cell is DBNull.
        ''' </summary>
        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.AlbaCProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtDepartamento as Decimal; it throws on DBNull.
        ''' </summary>
        Public Property ArtDepartamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.ArtDepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtDepartamento' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.ArtDepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtFamilia as Decimal; it throws on DBNull.
        ''' </summary>
        Public Property ArtFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.ArtFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtFamilia' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.ArtFamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtSubfamilia as Decimal; it throws on DBNull.
        ''' </summary>
        Public Property ArtSubfamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.ArtSubfamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtSubfamilia' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.ArtSubfamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroAlbaC as String. An empty string is returned as is; only DBNull throws.
        ''' </summary>
        Public Property FicheroAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.FicheroAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroAlbaC' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.FicheroAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroAlternativos as String, with the same DBNull rule.
        ''' </summary>
        Public Property FicheroAlternativos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.FicheroAlternativosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroAlternativos' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.FicheroAlternativosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroArticulos as String.
        ''' </summary>
        Public Property FicheroArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.FicheroArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroArticulos' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.FicheroArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroOfertas as String.
        ''' </summary>
        Public Property FicheroOfertas() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.FicheroOfertasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroOfertas' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.FicheroOfertasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroRapport as String.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaE as Decimal. For example, setting 10.5 stores 10.5D and the getter returns 10.5.
        ''' </summary>
        Public Property IvaE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.IvaEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaE' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.IvaEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaL as Decimal.
        ''' </summary>
        Public Property IvaL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.IvaLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaL' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.IvaLColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaN as Decimal.
        ''' </summary>
        Public Property IvaN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.IvaNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaN' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.IvaNColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaR as Decimal.
        ''' </summary>
        Public Property IvaR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.IvaRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaR' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.IvaRColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rapport as Boolean. DBNull throws rather than reading as False, so an unset flag has to
        ''' be written before it is read.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreArticulos as Boolean, with the same DBNull rule.
        ''' </summary>
        Public Property SobreArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor.SobreArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreArticulos' in table 'DTGalnetor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor.SobreArticulosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' EventArgs passed to the DTGalnetor events, built anew in each OnRow override from the base
    ''' DataRowChangeEventArgs.
    ''' </summary>
    Public Class DTGalnetorRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Same row object as in the table; handlers see its live values, not a snapshot.
        ''' </summary>
        Private eventRow As DTGalnetorRow

        ''' <summary>
        ''' Action copied from the base event, for example DataRowAction.Delete during the deleting
        ''' notifications.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values unchanged; nothing is validated.
        ''' </summary>
        Public Sub New(ByVal row As DTGalnetorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers.
        ''' </summary>
        Public ReadOnly Property Row() As DTGalnetorRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action as received by the constructor.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTZensalixDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTZensalixRow)

        ''' <summary>
        ''' AlbaCAlmacen column, Decimal, ordinal 0 in InitClass order.
        ''' </summary>
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCProveedor column, Decimal, ordinal 1.
        ''' </summary>
        Private columnAlbaCProveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroRapport column, String, ordinal 2.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' Rapport column, Boolean, ordinal 3.
        ''' </summary>
        Private columnRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaAlbaC column, String, ordinal 4. This table uses Ruta columns where DTGalnetor uses
        ''' Fichero columns.
        ''' </summary>
        Private columnRutaAlbaC As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaArticulos column, String, ordinal 5.
        ''' </summary>
        Private columnRutaArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaOfertas column, String, ordinal 6.
        ''' </summary>
        Private columnRutaOfertas As Global.System.Data.DataColumn

        ''' <summary>
        ''' SobreArticulos column, Boolean, ordinal 7, the last of eight: two Decimal, four String
        ''' and two Boolean.
        ''' </summary>
        Private columnSobreArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "DTZensalix" and creates its eight columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This name identifies the table inside a DataSet's Tables collection and in its XML.
            Me.TableName = "DTZensalix"
            ' Columns are added only between these two calls, in InitClass.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Takes the name and table-level settings from another table but adds no columns, so
        ''' InitVars must run afterwards against columns with the expected names. table.DataSet must
        ''' not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the source differs from its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, for example "es-ES" against "es-ES" are equal, so
            ' nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when it differs from the DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the AlbaCAlmacen column, Decimal. Nothing is returned until InitClass or
        ''' InitVars has assigned the field.
        ''' </summary>
        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCProveedor column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroRapport column, String.
        ''' </summary>
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the Rapport column, Boolean.
        ''' </summary>
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the RutaAlbaC column, String.
        ''' </summary>
        Public ReadOnly Property RutaAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Returns the RutaArticulos column, String.
        ''' </summary>
        Public ReadOnly Property RutaArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the RutaOfertas column, String.
        ''' </summary>
        Public ReadOnly Property RutaOfertasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaOfertas
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreArticulos column, Boolean.
        ''' </summary>
        Public ReadOnly Property SobreArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreArticulos
            End Get
        End Property

        ''' <summary>
        ''' Row count taken from Rows, which still includes rows marked Deleted until changes are
        ''' accepted; hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed default indexer. Valid indexes run from 0 to Count - 1; anything else throws from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTZensalixRow
            Get
                Return CType(Me.Rows(index),DTZensalixRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterpart of RowChanging, raised after the base event.
        ''' </summary>
        Public Event DTZensalixRowChanging As DTZensalixRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowChanged, raised after the base event.
        ''' </summary>
        Public Event DTZensalixRowChanged As DTZensalixRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowDeleting.
        ''' </summary>
        Public Event DTZensalixRowDeleting As DTZensalixRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowDeleted.
        ''' </summary>
        Public Event DTZensalixRowDeleted As DTZensalixRowChangeEventHandler

        ''' <summary>
        ''' Adds a detached row made by NewDTZensalixRow; a row already in a table is rejected by
        ''' Rows.Add.
        ''' </summary>
        Public Overloads Sub AddDTZensalixRow(ByVal row As DTZensalixRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy; InitVars points the copy's column fields at its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the instance through CreateInstance, so the cast holds.
            Dim cln As DTZensalixDataTable = CType(MyBase.Clone,DTZensalixDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create empty instances of this exact type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTZensalixDataTable()
        End Function

        ''' <summary>
        ''' Looks up each of the eight columns by name. A missing name leaves that field Nothing
        ''' without raising an error here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnRutaAlbaC = MyBase.Columns("RutaAlbaC")
            Me.columnRutaArticulos = MyBase.Columns("RutaArticulos")
            Me.columnRutaOfertas = MyBase.Columns("RutaOfertas")
            Me.columnSobreArticulos = MyBase.Columns("SobreArticulos")
        End Sub

        ''' <summary>
        ''' Adds the eight columns in the order that gives their ordinals. None gets a default
        ''' value, so new rows start with DBNull in every cell.
        ''' </summary>
        Private Sub InitClass()
            ' Element mapping writes the column as a child element in XML; the other columns use
            ' the same mapping.
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            ' Rapport is added fourth here, whereas DTGalnetor adds it near the end, so the same
            ' column name has different ordinals in the two tables.
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnRutaAlbaC = New Global.System.Data.DataColumn("RutaAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaAlbaC)
            Me.columnRutaArticulos = New Global.System.Data.DataColumn("RutaArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaArticulos)
            Me.columnRutaOfertas = New Global.System.Data.DataColumn("RutaOfertas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaOfertas)
            Me.columnSobreArticulos = New Global.System.Data.DataColumn("SobreArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreArticulos)
        End Sub

        ''' <summary>
        ''' Returns a detached DTZensalixRow; it joins Rows only after AddDTZensalixRow.
        ''' </summary>
        Public Function NewDTZensalixRow() As DTZensalixRow
            Return CType(Me.NewRow,DTZensalixRow)
        End Function

        ''' <summary>
        ''' Called by the base for every row it creates, which keeps all rows in this table of type
        ''' DTZensalixRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTZensalixRow(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTZensalixRow)
        End Function

        ''' <summary>
        ''' The base RowChanged fires first, then the typed event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTZensalixRowChanged(Me, New DTZensalixRowChangeEvent(CType(e.Row,DTZensalixRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowChanging fires first, then DTZensalixRowChanging.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTZensalixRowChanging(Me, New DTZensalixRowChangeEvent(CType(e.Row,DTZensalixRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted notification, forwarded after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTZensalixRowDeleted(Me, New DTZensalixRowChangeEvent(CType(e.Row,DTZensalixRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting notification, forwarded after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTZensalixRowDeleting(Me, New DTZensalixRowChangeEvent(CType(e.Row,DTZensalixRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, equal to Delete plus AcceptChanges on it, so no Deleted row
        ''' remains to send to a data source.
        ''' </summary>
        Public Sub RemoveDTZensalixRow(ByVal row As DTZensalixRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTZensalixRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached as its typed class for access to the column objects.
        ''' </summary>
        Private tableDTZensalix As DTZensalixDataTable

        ''' <summary>
        ''' Built only from the DataRowBuilder supplied by the table's row factory.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row's table is known at this point, so the cast to DTZensalixDataTable runs once
            ' per row.
            Me.tableDTZensalix = CType(Me.Table,DTZensalixDataTable)
        End Sub

        ''' <summary>
        ''' AlbaCAlmacen as Decimal; a fresh row holds DBNull here and reading it throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTZensalix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix.AlbaCAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCProveedor as Decimal, with the same DBNull rule.
        ''' </summary>
        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTZensalix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix.AlbaCProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroRapport as String. An empty string is a value; DBNull throws.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTZensalix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rapport as Boolean. DBNull throws instead of reading as False.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTZensalix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaAlbaC as String, returned exactly as stored.
        ''' </summary>
        Public Property RutaAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix.RutaAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaAlbaC' in table 'DTZensalix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix.RutaAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaArticulos as String.
        ''' </summary>
        Public Property RutaArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix.RutaArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaArticulos' in table 'DTZensalix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix.RutaArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaOfertas as String.
        ''' </summary>
        Public Property RutaOfertas() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix.RutaOfertasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaOfertas' in table 'DTZensalix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix.RutaOfertasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreArticulos as Boolean.
        ''' </summary>
        Public Property SobreArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix.SobreArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreArticulos' in table 'DTZensalix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix.SobreArticulosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed EventArgs for the DTZensalix events, holding the row and its DataRowAction.
    ''' </summary>
    Public Class DTZensalixRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the table's own row, not a copy.
        ''' </summary>
        Private eventRow As DTZensalixRow

        ''' <summary>
        ''' Action taken from the base notification.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments as given.
        ''' </summary>
        Public Sub New(ByVal row As DTZensalixRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers.
        ''' </summary>
        Public ReadOnly Property Row() As DTZensalixRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action of the notification.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTZensalix2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTZensalix2Row)

        ''' <summary>
        ''' RutaArticulos column, String, ordinal 0. This table starts with its String columns,
        ''' unlike DTZensalix4 and DTZensalix5, which hold the same eleven columns in alphabetical
        ''' order.
        ''' </summary>
        Private columnRutaArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaAlbaC column, String, ordinal 1.
        ''' </summary>
        Private columnRutaAlbaC As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroRapport column, String, ordinal 2.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' FamArticulos column, Decimal, ordinal 3.
        ''' </summary>
        Private columnFamArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' SubfamArticulos column, Decimal, ordinal 4.
        ''' </summary>
        Private columnSubfamArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' DeptoArticulos column, Decimal, ordinal 5.
        ''' </summary>
        Private columnDeptoArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCProveedor column, Decimal, ordinal 6.
        ''' </summary>
        Private columnAlbaCProveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCAlmacen column, Decimal, ordinal 7.
        ''' </summary>
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' PrecioConIVA column, Boolean, ordinal 8.
        ''' </summary>
        Private columnPrecioConIVA As Global.System.Data.DataColumn

        ''' <summary>
        ''' Rapport column, Boolean, ordinal 9.
        ''' </summary>
        Private columnRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' SobreArticulos column, Boolean, ordinal 10. The eleven columns are three String, five
        ''' Decimal and three Boolean.
        ''' </summary>
        Private columnSobreArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "DTZensalix2" and creates its eleven columns inside BeginInit and
        ''' EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTZensalix2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings but no columns from another table; InitVars has to bind the fields
        ''' afterwards. The source must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the DataSet's.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when it differs from the DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the RutaArticulos column, String.
        ''' </summary>
        Public ReadOnly Property RutaArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the RutaAlbaC column, String.
        ''' </summary>
        Public ReadOnly Property RutaAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroRapport column, String.
        ''' </summary>
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the FamArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property FamArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the SubfamArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property SubfamArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfamArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the DeptoArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property DeptoArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptoArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCProveedor column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCAlmacen column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Returns the PrecioConIVA column, Boolean.
        ''' </summary>
        Public ReadOnly Property PrecioConIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConIVA
            End Get
        End Property

        ''' <summary>
        ''' Returns the Rapport column, Boolean.
        ''' </summary>
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreArticulos column, Boolean.
        ''' </summary>
        Public ReadOnly Property SobreArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreArticulos
            End Get
        End Property

        ''' <summary>
        ''' Counts Rows, including rows marked Deleted until AcceptChanges; hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows; an index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTZensalix2Row
            Get
                Return CType(Me.Rows(index),DTZensalix2Row)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanging, with the typed row.
        ''' </summary>
        Public Event DTZensalix2RowChanging As DTZensalix2RowChangeEventHandler

        ''' <summary>
        ''' Raised after the base RowChanged, with the typed row.
        ''' </summary>
        Public Event DTZensalix2RowChanged As DTZensalix2RowChangeEventHandler

        ''' <summary>
        ''' Raised after the base RowDeleting.
        ''' </summary>
        Public Event DTZensalix2RowDeleting As DTZensalix2RowChangeEventHandler

        ''' <summary>
        ''' Raised after the base RowDeleted.
        ''' </summary>
        Public Event DTZensalix2RowDeleted As DTZensalix2RowChangeEventHandler

        ''' <summary>
        ''' Appends a detached row; Rows.Add refuses a row that already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddDTZensalix2Row(ByVal row As DTZensalix2Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Clone copies the schema, then InitVars re-reads the eleven column fields by name on the
        ''' copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTZensalix2DataTable = CType(MyBase.Clone,DTZensalix2DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory used by the base class for new empty instances, such as the one Clone fills.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTZensalix2DataTable()
        End Function

        ''' <summary>
        ''' Name-based rebinding. If a name is missing, that field becomes Nothing and the matching
        ''' row property fails when first used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnRutaArticulos = MyBase.Columns("RutaArticulos")
            Me.columnRutaAlbaC = MyBase.Columns("RutaAlbaC")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnFamArticulos = MyBase.Columns("FamArticulos")
            Me.columnSubfamArticulos = MyBase.Columns("SubfamArticulos")
            Me.columnDeptoArticulos = MyBase.Columns("DeptoArticulos")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnPrecioConIVA = MyBase.Columns("PrecioConIVA")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnSobreArticulos = MyBase.Columns("SobreArticulos")
        End Sub

        ''' <summary>
        ''' Creates the eleven columns in ordinal order with no default values, so a new row holds
        ''' DBNull everywhere until each property is set.
        ''' </summary>
        Private Sub InitClass()
            Me.columnRutaArticulos = New Global.System.Data.DataColumn("RutaArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaArticulos)
            Me.columnRutaAlbaC = New Global.System.Data.DataColumn("RutaAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaAlbaC)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            ' FamArticulos, SubfamArticulos and DeptoArticulos are Decimal, so an assigned 12 is
            ' kept as 12D.
            Me.columnFamArticulos = New Global.System.Data.DataColumn("FamArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamArticulos)
            Me.columnSubfamArticulos = New Global.System.Data.DataColumn("SubfamArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfamArticulos)
            Me.columnDeptoArticulos = New Global.System.Data.DataColumn("DeptoArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptoArticulos)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            ' PrecioConIVA is the first of three Boolean columns; like the others, it reads back
            ' through a CType to Boolean.
            Me.columnPrecioConIVA = New Global.System.Data.DataColumn("PrecioConIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConIVA)
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnSobreArticulos = New Global.System.Data.DataColumn("SobreArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreArticulos)
        End Sub

        ''' <summary>
        ''' Detached typed row; call AddDTZensalix2Row to put it in Rows.
        ''' </summary>
        Public Function NewDTZensalix2Row() As DTZensalix2Row
            Return CType(Me.NewRow,DTZensalix2Row)
        End Function

        ''' <summary>
        ''' Makes the base class create DTZensalix2Row objects for this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTZensalix2Row(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTZensalix2Row)
        End Function

        ''' <summary>
        ''' The untyped event fires first, then the typed one, each with the same row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTZensalix2RowChanged(Me, New DTZensalix2RowChangeEvent(CType(e.Row,DTZensalix2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Changing notification, base first, then DTZensalix2RowChanging.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTZensalix2RowChanging(Me, New DTZensalix2RowChangeEvent(CType(e.Row,DTZensalix2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted notification, base first.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTZensalix2RowDeleted(Me, New DTZensalix2RowChangeEvent(CType(e.Row,DTZensalix2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting notification, base first.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTZensalix2RowDeleting(Me, New DTZensalix2RowChangeEvent(CType(e.Row,DTZensalix2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row completely, equal to Delete then AcceptChanges, so it leaves no Deleted
        ''' row behind.
        ''' </summary>
        Public Sub RemoveDTZensalix2Row(ByVal row As DTZensalix2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTZensalix2Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table used by every property for its column objects.
        ''' </summary>
        Private tableDTZensalix2 As DTZensalix2DataTable

        ''' <summary>
        ''' Built from the DataRowBuilder that NewRowFromBuilder receives from the base class.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' One cast per row, made while the row is being built.
            Me.tableDTZensalix2 = CType(Me.Table,DTZensalix2DataTable)
        End Sub

        ''' <summary>
        ''' RutaArticulos as String. DBNull throws; any string, including an empty one, is returned.
        ''' </summary>
        Public Property RutaArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.RutaArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaArticulos' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.RutaArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaAlbaC as String.
        ''' </summary>
        Public Property RutaAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.RutaAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaAlbaC' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.RutaAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroRapport as String.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FamArticulos as Decimal; it throws while the cell is DBNull.
        ''' </summary>
        Public Property FamArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.FamArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FamArticulos' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.FamArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubfamArticulos as Decimal.
        ''' </summary>
        Public Property SubfamArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.SubfamArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubfamArticulos' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.SubfamArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DeptoArticulos as Decimal.
        ''' </summary>
        Public Property DeptoArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.DeptoArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptoArticulos' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.DeptoArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCProveedor as Decimal.
        ''' </summary>
        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.AlbaCProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCAlmacen as Decimal.
        ''' </summary>
        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.AlbaCAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConIVA as Boolean. An unset cell throws rather than reading as False, so callers
        ''' must assign it before reading it.
        ''' </summary>
        Public Property PrecioConIVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.PrecioConIVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConIVA' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.PrecioConIVAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rapport as Boolean.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreArticulos as Boolean.
        ''' </summary>
        Public Property SobreArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix2.SobreArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreArticulos' in table 'DTZensalix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix2.SobreArticulosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed EventArgs for the DTZensalix2 events: the row plus the DataRowAction.
    ''' </summary>
    Public Class DTZensalix2RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The live row from the table.
        ''' </summary>
        Private eventRow As DTZensalix2Row

        ''' <summary>
        ''' Action copied from the base notification.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values without checks.
        ''' </summary>
        Public Sub New(ByVal row As DTZensalix2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers.
        ''' </summary>
        Public ReadOnly Property Row() As DTZensalix2Row
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action of the notification.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTTeldalinDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTTeldalinRow)

        ''' <summary>
        ''' AlbaCAlmacen column, Decimal, ordinal 0. This table's sixteen columns match DTGalnetor's
        ''' names, types and order exactly.
        ''' </summary>
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCProveedor column, Decimal, ordinal 1.
        ''' </summary>
        Private columnAlbaCProveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtDepartamento column, Decimal, ordinal 2.
        ''' </summary>
        Private columnArtDepartamento As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtFamilia column, Decimal, ordinal 3.
        ''' </summary>
        Private columnArtFamilia As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtSubfamilia column, Decimal, ordinal 4.
        ''' </summary>
        Private columnArtSubfamilia As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroAlbaC column, String, ordinal 5.
        ''' </summary>
        Private columnFicheroAlbaC As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroAlternativos column, String, ordinal 6.
        ''' </summary>
        Private columnFicheroAlternativos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroArticulos column, String, ordinal 7.
        ''' </summary>
        Private columnFicheroArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroOfertas column, String, ordinal 8.
        ''' </summary>
        Private columnFicheroOfertas As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroRapport column, String, ordinal 9.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaE column, Decimal, ordinal 10.
        ''' </summary>
        Private columnIvaE As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaL column, Decimal, ordinal 11.
        ''' </summary>
        Private columnIvaL As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaN column, Decimal, ordinal 12.
        ''' </summary>
        Private columnIvaN As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaR column, Decimal, ordinal 13.
        ''' </summary>
        Private columnIvaR As Global.System.Data.DataColumn

        ''' <summary>
        ''' Rapport column, Boolean, ordinal 14.
        ''' </summary>
        Private columnRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' SobreArticulos column, Boolean, ordinal 15.
        ''' </summary>
        Private columnSobreArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "DTTeldalin" and creates its sixteen columns inside BeginInit and
        ''' EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Only the name differs from the schema DTGalnetor sets up; columns with the same
            ' names keep separate objects in each table.
            Me.TableName = "DTTeldalin"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings but adds no columns; the column fields stay Nothing until InitVars runs.
        ''' table.DataSet must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when the source differs from its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared as culture names; only a different name is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only on difference.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the AlbaCAlmacen column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCProveedor column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtDepartamento column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtFamilia column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtFamilia
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtSubfamilia column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtSubfamilia
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroAlbaC column, String.
        ''' </summary>
        Public ReadOnly Property FicheroAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroAlternativos column, String.
        ''' </summary>
        Public ReadOnly Property FicheroAlternativosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroAlternativos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroArticulos column, String.
        ''' </summary>
        Public ReadOnly Property FicheroArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroOfertas column, String.
        ''' </summary>
        Public ReadOnly Property FicheroOfertasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroOfertas
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroRapport column, String.
        ''' </summary>
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaE column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaE
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaL column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaL
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaN column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaN
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaR column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaR
            End Get
        End Property

        ''' <summary>
        ''' Returns the Rapport column, Boolean.
        ''' </summary>
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreArticulos column, Boolean.
        ''' </summary>
        Public ReadOnly Property SobreArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreArticulos
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, counting rows marked Deleted until they are accepted; hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; it is valid for indexes 0 through Count - 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTTeldalinRow
            Get
                Return CType(Me.Rows(index),DTTeldalinRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging, raised after the base event.
        ''' </summary>
        Public Event DTTeldalinRowChanging As DTTeldalinRowChangeEventHandler

        ''' <summary>
        ''' Typed RowChanged, raised after the base event.
        ''' </summary>
        Public Event DTTeldalinRowChanged As DTTeldalinRowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleting.
        ''' </summary>
        Public Event DTTeldalinRowDeleting As DTTeldalinRowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleted.
        ''' </summary>
        Public Event DTTeldalinRowDeleted As DTTeldalinRowChangeEventHandler

        ''' <summary>
        ''' Appends a detached DTTeldalinRow. A DTGalnetorRow cannot be passed here even though the
        ''' columns match, because the parameter type differs.
        ''' </summary>
        Public Overloads Sub AddDTTeldalinRow(ByVal row As DTTeldalinRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy, with InitVars rebinding the copy's fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTTeldalinDataTable = CType(MyBase.Clone,DTTeldalinDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory for new empty DTTeldalin tables used by the base class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTTeldalinDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all sixteen fields by name. Any name not found yields Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnArtDepartamento = MyBase.Columns("ArtDepartamento")
            Me.columnArtFamilia = MyBase.Columns("ArtFamilia")
            Me.columnArtSubfamilia = MyBase.Columns("ArtSubfamilia")
            Me.columnFicheroAlbaC = MyBase.Columns("FicheroAlbaC")
            Me.columnFicheroAlternativos = MyBase.Columns("FicheroAlternativos")
            Me.columnFicheroArticulos = MyBase.Columns("FicheroArticulos")
            Me.columnFicheroOfertas = MyBase.Columns("FicheroOfertas")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnIvaE = MyBase.Columns("IvaE")
            Me.columnIvaL = MyBase.Columns("IvaL")
            Me.columnIvaN = MyBase.Columns("IvaN")
            Me.columnIvaR = MyBase.Columns("IvaR")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnSobreArticulos = MyBase.Columns("SobreArticulos")
        End Sub

        ''' <summary>
        ''' Adds the sixteen columns in ordinal order with no default values, so every cell of a new
        ''' row starts as DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnArtDepartamento = New Global.System.Data.DataColumn("ArtDepartamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtDepartamento)
            Me.columnArtFamilia = New Global.System.Data.DataColumn("ArtFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtFamilia)
            Me.columnArtSubfamilia = New Global.System.Data.DataColumn("ArtSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtSubfamilia)
            Me.columnFicheroAlbaC = New Global.System.Data.DataColumn("FicheroAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroAlbaC)
            Me.columnFicheroAlternativos = New Global.System.Data.DataColumn("FicheroAlternativos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroAlternativos)
            Me.columnFicheroArticulos = New Global.System.Data.DataColumn("FicheroArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroArticulos)
            Me.columnFicheroOfertas = New Global.System.Data.DataColumn("FicheroOfertas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroOfertas)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            ' As in DTGalnetor, the Iva columns are Decimal and added in the order E, L, N, R.
            Me.columnIvaE = New Global.System.Data.DataColumn("IvaE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaE)
            Me.columnIvaL = New Global.System.Data.DataColumn("IvaL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaL)
            Me.columnIvaN = New Global.System.Data.DataColumn("IvaN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaN)
            Me.columnIvaR = New Global.System.Data.DataColumn("IvaR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaR)
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnSobreArticulos = New Global.System.Data.DataColumn("SobreArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreArticulos)
        End Sub

        ''' <summary>
        ''' Detached typed row; it enters Rows only through AddDTTeldalinRow.
        ''' </summary>
        Public Function NewDTTeldalinRow() As DTTeldalinRow
            Return CType(Me.NewRow,DTTeldalinRow)
        End Function

        ''' <summary>
        ''' Ensures every row the base creates for this table is a DTTeldalinRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTTeldalinRow(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTTeldalinRow)
        End Function

        ''' <summary>
        ''' Base RowChanged first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTTeldalinRowChanged(Me, New DTTeldalinRowChangeEvent(CType(e.Row,DTTeldalinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTTeldalinRowChanging(Me, New DTTeldalinRowChangeEvent(CType(e.Row,DTTeldalinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTTeldalinRowDeleted(Me, New DTTeldalinRowChangeEvent(CType(e.Row,DTTeldalinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleting first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTTeldalinRowDeleting(Me, New DTTeldalinRowChangeEvent(CType(e.Row,DTTeldalinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection entirely instead of leaving it marked Deleted.
        ''' </summary>
        Public Sub RemoveDTTeldalinRow(ByVal row As DTTeldalinRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTTeldalinRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table, cached once.
        ''' </summary>
        Private tableDTTeldalin As DTTeldalinDataTable

        ''' <summary>
        ''' Built from the builder handed to NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts the row's table, already set by the base constructor.
            Me.tableDTTeldalin = CType(Me.Table,DTTeldalinDataTable)
        End Sub

        ''' <summary>
        ''' AlbaCAlmacen as Decimal; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.AlbaCAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCProveedor as Decimal.
        ''' </summary>
        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.AlbaCProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtDepartamento as Decimal.
        ''' </summary>
        Public Property ArtDepartamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.ArtDepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtDepartamento' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.ArtDepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtFamilia as Decimal.
        ''' </summary>
        Public Property ArtFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.ArtFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtFamilia' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.ArtFamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtSubfamilia as Decimal.
        ''' </summary>
        Public Property ArtSubfamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.ArtSubfamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtSubfamilia' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.ArtSubfamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroAlbaC as String; an empty string is a valid value.
        ''' </summary>
        Public Property FicheroAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.FicheroAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroAlbaC' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.FicheroAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroAlternativos as String.
        ''' </summary>
        Public Property FicheroAlternativos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.FicheroAlternativosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroAlternativos' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.FicheroAlternativosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroArticulos as String.
        ''' </summary>
        Public Property FicheroArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.FicheroArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroArticulos' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.FicheroArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroOfertas as String.
        ''' </summary>
        Public Property FicheroOfertas() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.FicheroOfertasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroOfertas' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.FicheroOfertasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroRapport as String.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaE as Decimal.
        ''' </summary>
        Public Property IvaE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.IvaEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaE' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.IvaEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaL as Decimal.
        ''' </summary>
        Public Property IvaL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.IvaLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaL' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.IvaLColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaN as Decimal.
        ''' </summary>
        Public Property IvaN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.IvaNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaN' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.IvaNColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaR as Decimal.
        ''' </summary>
        Public Property IvaR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.IvaRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaR' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.IvaRColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rapport as Boolean; DBNull throws instead of giving False.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreArticulos as Boolean.
        ''' </summary>
        Public Property SobreArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTTeldalin.SobreArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreArticulos' in table 'DTTeldalin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTeldalin.SobreArticulosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed EventArgs for the DTTeldalin events.
    ''' </summary>
    Public Class DTTeldalinRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As DTTeldalinRow

        ''' <summary>
        ''' Action from the base notification.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments unchanged.
        ''' </summary>
        Public Sub New(ByVal row As DTTeldalinRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers.
        ''' </summary>
        Public ReadOnly Property Row() As DTTeldalinRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action of the notification.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTZensalix3DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTZensalix3Row)

        ''' <summary>
        ''' Rapport column, Boolean, ordinal 0. Of the eight tables, only this one gives its rows
        ''' IsNull and SetNull helpers for every column.
        ''' </summary>
        Private columnRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroRapport column, String, ordinal 1.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaAlbaC column, String, ordinal 2.
        ''' </summary>
        Private columnRutaAlbaC As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCProveedor column, Decimal, ordinal 3.
        ''' </summary>
        Private columnAlbaCProveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCAlmacen column, Decimal, ordinal 4.
        ''' </summary>
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCTipo column, Decimal, ordinal 5, the last of six.
        ''' </summary>
        Private columnAlbaCTipo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "DTZensalix3" and creates its six columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTZensalix3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings but adds no columns; InitVars must run before the column accessors
        ''' return anything but Nothing. The source must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only on difference.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Unlike the other tables' column accessors, these carry Browsable(false), so designer
        ''' property grids do not list them; code can still call them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Hidden FicheroRapport column accessor, String.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Hidden RutaAlbaC column accessor, String.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property RutaAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Hidden AlbaCProveedor column accessor, Decimal.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        ''' <summary>
        ''' Hidden AlbaCAlmacen column accessor, Decimal.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Hidden AlbaCTipo column accessor, Decimal.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property AlbaCTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCTipo
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, including rows marked Deleted until accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows; an index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTZensalix3Row
            Get
                Return CType(Me.Rows(index),DTZensalix3Row)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging, raised after the base event.
        ''' </summary>
        Public Event DTZensalix3RowChanging As DTZensalix3RowChangeEventHandler

        ''' <summary>
        ''' Typed RowChanged, raised after the base event.
        ''' </summary>
        Public Event DTZensalix3RowChanged As DTZensalix3RowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleting.
        ''' </summary>
        Public Event DTZensalix3RowDeleting As DTZensalix3RowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleted.
        ''' </summary>
        Public Event DTZensalix3RowDeleted As DTZensalix3RowChangeEventHandler

        ''' <summary>
        ''' Appends a detached DTZensalix3Row; a row already in a table is refused.
        ''' </summary>
        Public Overloads Sub AddDTZensalix3Row(ByVal row As DTZensalix3Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy; InitVars rebinds the six fields on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTZensalix3DataTable = CType(MyBase.Clone,DTZensalix3DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory for new empty DTZensalix3 tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTZensalix3DataTable()
        End Function

        ''' <summary>
        ''' Rebinds the six fields by name. A missing name leaves Nothing, and the matching Is…Null
        ''' and Set…Null helpers would fail as well.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnRutaAlbaC = MyBase.Columns("RutaAlbaC")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnAlbaCTipo = MyBase.Columns("AlbaCTipo")
        End Sub

        ''' <summary>
        ''' Adds the six columns with no default values, so IsRapportNull and the other Is…Null
        ''' helpers return True on a fresh row until each value is set.
        ''' </summary>
        Private Sub InitClass()
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            Me.columnRutaAlbaC = New Global.System.Data.DataColumn("RutaAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaAlbaC)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            ' AlbaCTipo is Decimal, so a value such as 1 is stored as 1D.
            Me.columnAlbaCTipo = New Global.System.Data.DataColumn("AlbaCTipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCTipo)
        End Sub

        ''' <summary>
        ''' Detached typed row; it joins Rows through AddDTZensalix3Row.
        ''' </summary>
        Public Function NewDTZensalix3Row() As DTZensalix3Row
            Return CType(Me.NewRow,DTZensalix3Row)
        End Function

        ''' <summary>
        ''' Makes every row created for this table a DTZensalix3Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTZensalix3Row(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTZensalix3Row)
        End Function

        ''' <summary>
        ''' Base RowChanged first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTZensalix3RowChanged(Me, New DTZensalix3RowChangeEvent(CType(e.Row,DTZensalix3Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTZensalix3RowChanging(Me, New DTZensalix3RowChangeEvent(CType(e.Row,DTZensalix3Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTZensalix3RowDeleted(Me, New DTZensalix3RowChangeEvent(CType(e.Row,DTZensalix3Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleting first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTZensalix3RowDeleting(Me, New DTZensalix3RowChangeEvent(CType(e.Row,DTZensalix3Row), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveDTZensalix3Row(ByVal row As DTZensalix3Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTZensalix3Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table used by the properties and by the IsNull and SetNull helpers.
        ''' </summary>
        Private tableDTZensalix3 As DTZensalix3DataTable

        ''' <summary>
        ''' Built from the DataRowBuilder supplied through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' One cast per row, made at construction.
            Me.tableDTZensalix3 = CType(Me.Table,DTZensalix3DataTable)
        End Sub
        ''' <summary>
        ''' Rapport as Boolean. Call IsRapportNull first when the cell may be unset, because the
        ''' getter throws StrongTypingException on DBNull.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the Rapport cell holds DBNull. On a new row it stays True until Rapport is
        ''' assigned, and after SetRapportNull it is True again.
        ''' </summary>
        Public Function IsRapportNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.RapportColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Writing it clears the cell, so a later read of Rapport
        ''' throws and IsRapportNull returns True.
        ''' </summary>
        Public Sub SetRapportNull()
            Me(Me.tableDTZensalix3.RapportColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' FicheroRapport as String. It is clearable through SetFicheroRapportNull, which is
        ''' different from storing an empty string.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True for a DBNull FicheroRapport. An empty string gives False.
        ''' </summary>
        Public Function IsFicheroRapportNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.FicheroRapportColumn)
        End Function

        ''' <summary>
        ''' Clears FicheroRapport to DBNull through the indexer, which raises the same change
        ''' notifications as a normal write.
        ''' </summary>
        Public Sub SetFicheroRapportNull()
            Me(Me.tableDTZensalix3.FicheroRapportColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' RutaAlbaC as String, guarded by IsRutaAlbaCNull.
        ''' </summary>
        Public Property RutaAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.RutaAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaAlbaC' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.RutaAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when RutaAlbaC is DBNull.
        ''' </summary>
        Public Function IsRutaAlbaCNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.RutaAlbaCColumn)
        End Function

        ''' <summary>
        ''' Sets RutaAlbaC to DBNull; the RutaAlbaC getter throws until a new value is written.
        ''' </summary>
        Public Sub SetRutaAlbaCNull()
            Me(Me.tableDTZensalix3.RutaAlbaCColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' AlbaCProveedor as Decimal. A Decimal property cannot be given Nothing to mean null, so
        ''' SetAlbaCProveedorNull is the way to clear it.
        ''' </summary>
        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.AlbaCProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when AlbaCProveedor is DBNull. A stored 0 gives False, so zero and unset stay
        ''' distinct.
        ''' </summary>
        Public Function IsAlbaCProveedorNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.AlbaCProveedorColumn)
        End Function

        ''' <summary>
        ''' Clears AlbaCProveedor to DBNull.
        ''' </summary>
        Public Sub SetAlbaCProveedorNull()
            Me(Me.tableDTZensalix3.AlbaCProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' AlbaCAlmacen as Decimal, guarded by IsAlbaCAlmacenNull.
        ''' </summary>
        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.AlbaCAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when AlbaCAlmacen is DBNull.
        ''' </summary>
        Public Function IsAlbaCAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.AlbaCAlmacenColumn)
        End Function

        ''' <summary>
        ''' Clears AlbaCAlmacen to DBNull.
        ''' </summary>
        Public Sub SetAlbaCAlmacenNull()
            Me(Me.tableDTZensalix3.AlbaCAlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' AlbaCTipo as Decimal. For example, after SetAlbaCTipoNull, IsAlbaCTipoNull returns True
        ''' and reading AlbaCTipo throws; after AlbaCTipo = 2 it returns 2D.
        ''' </summary>
        Public Property AlbaCTipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.AlbaCTipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCTipo' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.AlbaCTipoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when AlbaCTipo is DBNull.
        ''' </summary>
        Public Function IsAlbaCTipoNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.AlbaCTipoColumn)
        End Function

        ''' <summary>
        ''' Clears AlbaCTipo to DBNull.
        ''' </summary>
        Public Sub SetAlbaCTipoNull()
            Me(Me.tableDTZensalix3.AlbaCTipoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Typed EventArgs for the DTZensalix3 events.
    ''' </summary>
    Public Class DTZensalix3RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As DTZensalix3Row

        ''' <summary>
        ''' Action from the base notification.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments unchanged.
        ''' </summary>
        Public Sub New(ByVal row As DTZensalix3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers.
        ''' </summary>
        Public ReadOnly Property Row() As DTZensalix3Row
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action of the notification.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTZensalix4DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTZensalix4Row)

        ''' <summary>
        ''' AlbaCAlmacen column, Decimal, ordinal 0. The eleven columns here are the same as
        ''' DTZensalix2's but in alphabetical order, so positional access such as row(0) reaches a
        ''' different column in each table.
        ''' </summary>
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCProveedor column, Decimal, ordinal 1.
        ''' </summary>
        Private columnAlbaCProveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' DeptoArticulos column, Decimal, ordinal 2.
        ''' </summary>
        Private columnDeptoArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FamArticulos column, Decimal, ordinal 3.
        ''' </summary>
        Private columnFamArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroRapport column, String, ordinal 4.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' PrecioConIVA column, Boolean, ordinal 5.
        ''' </summary>
        Private columnPrecioConIVA As Global.System.Data.DataColumn

        ''' <summary>
        ''' Rapport column, Boolean, ordinal 6.
        ''' </summary>
        Private columnRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaAlbaC column, String, ordinal 7.
        ''' </summary>
        Private columnRutaAlbaC As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaArticulos column, String, ordinal 8.
        ''' </summary>
        Private columnRutaArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' SobreArticulos column, Boolean, ordinal 9.
        ''' </summary>
        Private columnSobreArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' SubfamArticulos column, Decimal, ordinal 10.
        ''' </summary>
        Private columnSubfamArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "DTZensalix4" and creates its eleven columns inside BeginInit and
        ''' EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTZensalix4"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings but adds no columns; InitVars must bind the fields later. table.DataSet
        ''' must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only on difference.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the AlbaCAlmacen column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCProveedor column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        ''' <summary>
        ''' Returns the DeptoArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property DeptoArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptoArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FamArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property FamArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroRapport column, String.
        ''' </summary>
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the PrecioConIVA column, Boolean.
        ''' </summary>
        Public ReadOnly Property PrecioConIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConIVA
            End Get
        End Property

        ''' <summary>
        ''' Returns the Rapport column, Boolean.
        ''' </summary>
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the RutaAlbaC column, String.
        ''' </summary>
        Public ReadOnly Property RutaAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Returns the RutaArticulos column, String.
        ''' </summary>
        Public ReadOnly Property RutaArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreArticulos column, Boolean.
        ''' </summary>
        Public ReadOnly Property SobreArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the SubfamArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property SubfamArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfamArticulos
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, including rows marked Deleted until accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; valid for 0 through Count - 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTZensalix4Row
            Get
                Return CType(Me.Rows(index),DTZensalix4Row)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging, raised after the base event.
        ''' </summary>
        Public Event DTZensalix4RowChanging As DTZensalix4RowChangeEventHandler

        ''' <summary>
        ''' Typed RowChanged, raised after the base event.
        ''' </summary>
        Public Event DTZensalix4RowChanged As DTZensalix4RowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleting.
        ''' </summary>
        Public Event DTZensalix4RowDeleting As DTZensalix4RowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleted.
        ''' </summary>
        Public Event DTZensalix4RowDeleted As DTZensalix4RowChangeEventHandler

        ''' <summary>
        ''' Appends a detached DTZensalix4Row.
        ''' </summary>
        Public Overloads Sub AddDTZensalix4Row(ByVal row As DTZensalix4Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy, with the fields rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTZensalix4DataTable = CType(MyBase.Clone,DTZensalix4DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory for new empty DTZensalix4 tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTZensalix4DataTable()
        End Function

        ''' <summary>
        ''' Name-based rebinding of the eleven fields; a missing name gives Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnDeptoArticulos = MyBase.Columns("DeptoArticulos")
            Me.columnFamArticulos = MyBase.Columns("FamArticulos")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnPrecioConIVA = MyBase.Columns("PrecioConIVA")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnRutaAlbaC = MyBase.Columns("RutaAlbaC")
            Me.columnRutaArticulos = MyBase.Columns("RutaArticulos")
            Me.columnSobreArticulos = MyBase.Columns("SobreArticulos")
            Me.columnSubfamArticulos = MyBase.Columns("SubfamArticulos")
        End Sub

        ''' <summary>
        ''' Adds the columns alphabetically, which fixes the ordinals listed on the fields; no
        ''' default values are set, so new rows start as DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnDeptoArticulos = New Global.System.Data.DataColumn("DeptoArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptoArticulos)
            Me.columnFamArticulos = New Global.System.Data.DataColumn("FamArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamArticulos)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            Me.columnPrecioConIVA = New Global.System.Data.DataColumn("PrecioConIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConIVA)
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnRutaAlbaC = New Global.System.Data.DataColumn("RutaAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaAlbaC)
            Me.columnRutaArticulos = New Global.System.Data.DataColumn("RutaArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaArticulos)
            Me.columnSobreArticulos = New Global.System.Data.DataColumn("SobreArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreArticulos)
            ' SubfamArticulos comes last here but fifth in DTZensalix2, which shows the ordering
            ' difference between the two tables.
            Me.columnSubfamArticulos = New Global.System.Data.DataColumn("SubfamArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfamArticulos)
        End Sub

        ''' <summary>
        ''' Detached typed row; add it with AddDTZensalix4Row.
        ''' </summary>
        Public Function NewDTZensalix4Row() As DTZensalix4Row
            Return CType(Me.NewRow,DTZensalix4Row)
        End Function

        ''' <summary>
        ''' Makes every row of this table a DTZensalix4Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTZensalix4Row(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTZensalix4Row)
        End Function

        ''' <summary>
        ''' Base RowChanged first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTZensalix4RowChanged(Me, New DTZensalix4RowChangeEvent(CType(e.Row,DTZensalix4Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTZensalix4RowChanging(Me, New DTZensalix4RowChangeEvent(CType(e.Row,DTZensalix4Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTZensalix4RowDeleted(Me, New DTZensalix4RowChangeEvent(CType(e.Row,DTZensalix4Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleting first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTZensalix4RowDeleting(Me, New DTZensalix4RowChangeEvent(CType(e.Row,DTZensalix4Row), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted row behind.
        ''' </summary>
        Public Sub RemoveDTZensalix4Row(ByVal row As DTZensalix4Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTZensalix4Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table, cached once.
        ''' </summary>
        Private tableDTZensalix4 As DTZensalix4DataTable

        ''' <summary>
        ''' Built from the builder that NewRowFromBuilder receives.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts the already-set table once.
            Me.tableDTZensalix4 = CType(Me.Table,DTZensalix4DataTable)
        End Sub

        ''' <summary>
        ''' AlbaCAlmacen as Decimal; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.AlbaCAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCProveedor as Decimal.
        ''' </summary>
        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.AlbaCProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DeptoArticulos as Decimal.
        ''' </summary>
        Public Property DeptoArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.DeptoArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptoArticulos' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.DeptoArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FamArticulos as Decimal.
        ''' </summary>
        Public Property FamArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.FamArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FamArticulos' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.FamArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroRapport as String.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConIVA as Boolean; unset reads throw instead of giving False.
        ''' </summary>
        Public Property PrecioConIVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.PrecioConIVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConIVA' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.PrecioConIVAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rapport as Boolean.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaAlbaC as String.
        ''' </summary>
        Public Property RutaAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.RutaAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaAlbaC' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.RutaAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaArticulos as String.
        ''' </summary>
        Public Property RutaArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.RutaArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaArticulos' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.RutaArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreArticulos as Boolean.
        ''' </summary>
        Public Property SobreArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.SobreArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreArticulos' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.SobreArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubfamArticulos as Decimal.
        ''' </summary>
        Public Property SubfamArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix4.SubfamArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubfamArticulos' in table 'DTZensalix4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix4.SubfamArticulosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed EventArgs for the DTZensalix4 events.
    ''' </summary>
    Public Class DTZensalix4RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As DTZensalix4Row

        ''' <summary>
        ''' Action from the base notification.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments unchanged.
        ''' </summary>
        Public Sub New(ByVal row As DTZensalix4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers.
        ''' </summary>
        Public ReadOnly Property Row() As DTZensalix4Row
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action of the notification.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTGalnetor2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTGalnetor2Row)

        ''' <summary>
        ''' FicheroArticulos column, String, ordinal 0. This table starts with its five Fichero
        ''' columns, while DTGalnetor starts with Decimal columns.
        ''' </summary>
        Private columnFicheroArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroAlternativos column, String, ordinal 1.
        ''' </summary>
        Private columnFicheroAlternativos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroOfertas column, String, ordinal 2.
        ''' </summary>
        Private columnFicheroOfertas As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroAlbaC column, String, ordinal 3.
        ''' </summary>
        Private columnFicheroAlbaC As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroRapport column, String, ordinal 4.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtFamilia column, Decimal, ordinal 5.
        ''' </summary>
        Private columnArtFamilia As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtSubfamilia column, Decimal, ordinal 6.
        ''' </summary>
        Private columnArtSubfamilia As Global.System.Data.DataColumn

        ''' <summary>
        ''' ArtDepartamento column, Decimal, ordinal 7.
        ''' </summary>
        Private columnArtDepartamento As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCProveedor column, Decimal, ordinal 8.
        ''' </summary>
        Private columnAlbaCProveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCAlmacen column, Decimal, ordinal 9.
        ''' </summary>
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaSS column, Decimal, ordinal 10. No other table here has it, which brings this table
        ''' to five Iva columns against DTGalnetor's four.
        ''' </summary>
        Private columnIvaSS As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaR column, Decimal, ordinal 11. The Iva columns here run SS, R, N, E, L rather than
        ''' DTGalnetor's E, L, N, R.
        ''' </summary>
        Private columnIvaR As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaN column, Decimal, ordinal 12.
        ''' </summary>
        Private columnIvaN As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaE column, Decimal, ordinal 13.
        ''' </summary>
        Private columnIvaE As Global.System.Data.DataColumn

        ''' <summary>
        ''' IvaL column, Decimal, ordinal 14.
        ''' </summary>
        Private columnIvaL As Global.System.Data.DataColumn

        ''' <summary>
        ''' Rapport column, Boolean, ordinal 15.
        ''' </summary>
        Private columnRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' SobreArticulos column, Boolean, ordinal 16, the last of seventeen: ten Decimal, five
        ''' String and two Boolean.
        ''' </summary>
        Private columnSobreArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "DTGalnetor2" and creates its seventeen columns inside BeginInit and
        ''' EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTGalnetor2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings but adds no columns; InitVars must run afterwards. The source must
        ''' belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only on difference.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the FicheroArticulos column, String.
        ''' </summary>
        Public ReadOnly Property FicheroArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroAlternativos column, String.
        ''' </summary>
        Public ReadOnly Property FicheroAlternativosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroAlternativos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroOfertas column, String.
        ''' </summary>
        Public ReadOnly Property FicheroOfertasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroOfertas
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroAlbaC column, String.
        ''' </summary>
        Public ReadOnly Property FicheroAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroRapport column, String.
        ''' </summary>
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtFamilia column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtFamilia
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtSubfamilia column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtSubfamilia
            End Get
        End Property

        ''' <summary>
        ''' Returns the ArtDepartamento column, Decimal.
        ''' </summary>
        Public ReadOnly Property ArtDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCProveedor column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCAlmacen column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaSS column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaSS
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaR column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaR
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaN column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaN
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaE column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaE
            End Get
        End Property

        ''' <summary>
        ''' Returns the IvaL column, Decimal.
        ''' </summary>
        Public ReadOnly Property IvaLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaL
            End Get
        End Property

        ''' <summary>
        ''' Returns the Rapport column, Boolean.
        ''' </summary>
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreArticulos column, Boolean.
        ''' </summary>
        Public ReadOnly Property SobreArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreArticulos
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, including rows marked Deleted until accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; valid for 0 through Count - 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTGalnetor2Row
            Get
                Return CType(Me.Rows(index),DTGalnetor2Row)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging, raised after the base event.
        ''' </summary>
        Public Event DTGalnetor2RowChanging As DTGalnetor2RowChangeEventHandler

        ''' <summary>
        ''' Typed RowChanged, raised after the base event.
        ''' </summary>
        Public Event DTGalnetor2RowChanged As DTGalnetor2RowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleting.
        ''' </summary>
        Public Event DTGalnetor2RowDeleting As DTGalnetor2RowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleted.
        ''' </summary>
        Public Event DTGalnetor2RowDeleted As DTGalnetor2RowChangeEventHandler

        ''' <summary>
        ''' Appends a detached DTGalnetor2Row.
        ''' </summary>
        Public Overloads Sub AddDTGalnetor2Row(ByVal row As DTGalnetor2Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy; InitVars rebinds all seventeen fields on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTGalnetor2DataTable = CType(MyBase.Clone,DTGalnetor2DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory for new empty DTGalnetor2 tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTGalnetor2DataTable()
        End Function

        ''' <summary>
        ''' Rebinds the fields by name. A missing name such as IvaSS would leave that field Nothing
        ''' without an error here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFicheroArticulos = MyBase.Columns("FicheroArticulos")
            Me.columnFicheroAlternativos = MyBase.Columns("FicheroAlternativos")
            Me.columnFicheroOfertas = MyBase.Columns("FicheroOfertas")
            Me.columnFicheroAlbaC = MyBase.Columns("FicheroAlbaC")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnArtFamilia = MyBase.Columns("ArtFamilia")
            Me.columnArtSubfamilia = MyBase.Columns("ArtSubfamilia")
            Me.columnArtDepartamento = MyBase.Columns("ArtDepartamento")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnIvaSS = MyBase.Columns("IvaSS")
            Me.columnIvaR = MyBase.Columns("IvaR")
            Me.columnIvaN = MyBase.Columns("IvaN")
            Me.columnIvaE = MyBase.Columns("IvaE")
            Me.columnIvaL = MyBase.Columns("IvaL")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnSobreArticulos = MyBase.Columns("SobreArticulos")
        End Sub

        ''' <summary>
        ''' Adds the seventeen columns in ordinal order with no default values, so new rows start
        ''' with DBNull in every cell.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFicheroArticulos = New Global.System.Data.DataColumn("FicheroArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroArticulos)
            Me.columnFicheroAlternativos = New Global.System.Data.DataColumn("FicheroAlternativos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroAlternativos)
            Me.columnFicheroOfertas = New Global.System.Data.DataColumn("FicheroOfertas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroOfertas)
            Me.columnFicheroAlbaC = New Global.System.Data.DataColumn("FicheroAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroAlbaC)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            Me.columnArtFamilia = New Global.System.Data.DataColumn("ArtFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtFamilia)
            Me.columnArtSubfamilia = New Global.System.Data.DataColumn("ArtSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtSubfamilia)
            Me.columnArtDepartamento = New Global.System.Data.DataColumn("ArtDepartamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtDepartamento)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            ' IvaSS is added right after the warehouse column and before the other Iva columns,
            ' giving it ordinal 10.
            Me.columnIvaSS = New Global.System.Data.DataColumn("IvaSS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaSS)
            Me.columnIvaR = New Global.System.Data.DataColumn("IvaR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaR)
            Me.columnIvaN = New Global.System.Data.DataColumn("IvaN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaN)
            Me.columnIvaE = New Global.System.Data.DataColumn("IvaE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaE)
            Me.columnIvaL = New Global.System.Data.DataColumn("IvaL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaL)
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnSobreArticulos = New Global.System.Data.DataColumn("SobreArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreArticulos)
        End Sub

        ''' <summary>
        ''' Detached typed row; add it with AddDTGalnetor2Row.
        ''' </summary>
        Public Function NewDTGalnetor2Row() As DTGalnetor2Row
            Return CType(Me.NewRow,DTGalnetor2Row)
        End Function

        ''' <summary>
        ''' Makes every row of this table a DTGalnetor2Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTGalnetor2Row(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTGalnetor2Row)
        End Function

        ''' <summary>
        ''' Base RowChanged first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTGalnetor2RowChanged(Me, New DTGalnetor2RowChangeEvent(CType(e.Row,DTGalnetor2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTGalnetor2RowChanging(Me, New DTGalnetor2RowChangeEvent(CType(e.Row,DTGalnetor2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTGalnetor2RowDeleted(Me, New DTGalnetor2RowChangeEvent(CType(e.Row,DTGalnetor2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleting first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTGalnetor2RowDeleting(Me, New DTGalnetor2RowChangeEvent(CType(e.Row,DTGalnetor2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted row behind.
        ''' </summary>
        Public Sub RemoveDTGalnetor2Row(ByVal row As DTGalnetor2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTGalnetor2Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table, cached once.
        ''' </summary>
        Private tableDTGalnetor2 As DTGalnetor2DataTable

        ''' <summary>
        ''' Built from the builder that NewRowFromBuilder receives.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts the already-set table once.
            Me.tableDTGalnetor2 = CType(Me.Table,DTGalnetor2DataTable)
        End Sub

        ''' <summary>
        ''' FicheroArticulos as String; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property FicheroArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.FicheroArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroArticulos' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.FicheroArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroAlternativos as String.
        ''' </summary>
        Public Property FicheroAlternativos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.FicheroAlternativosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroAlternativos' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.FicheroAlternativosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroOfertas as String.
        ''' </summary>
        Public Property FicheroOfertas() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.FicheroOfertasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroOfertas' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.FicheroOfertasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroAlbaC as String.
        ''' </summary>
        Public Property FicheroAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.FicheroAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroAlbaC' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.FicheroAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroRapport as String.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtFamilia as Decimal.
        ''' </summary>
        Public Property ArtFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.ArtFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtFamilia' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.ArtFamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtSubfamilia as Decimal.
        ''' </summary>
        Public Property ArtSubfamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.ArtSubfamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtSubfamilia' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.ArtSubfamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ArtDepartamento as Decimal.
        ''' </summary>
        Public Property ArtDepartamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.ArtDepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtDepartamento' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.ArtDepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCProveedor as Decimal.
        ''' </summary>
        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.AlbaCProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCAlmacen as Decimal.
        ''' </summary>
        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.AlbaCAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaSS as Decimal. For example, setting 4 stores 4D; reading it before any assignment
        ''' throws.
        ''' </summary>
        Public Property IvaSS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.IvaSSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaSS' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.IvaSSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaR as Decimal.
        ''' </summary>
        Public Property IvaR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.IvaRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaR' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.IvaRColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaN as Decimal.
        ''' </summary>
        Public Property IvaN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.IvaNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaN' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.IvaNColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaE as Decimal.
        ''' </summary>
        Public Property IvaE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.IvaEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaE' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.IvaEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IvaL as Decimal.
        ''' </summary>
        Public Property IvaL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.IvaLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaL' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.IvaLColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rapport as Boolean.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreArticulos as Boolean.
        ''' </summary>
        Public Property SobreArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTGalnetor2.SobreArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreArticulos' in table 'DTGalnetor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTGalnetor2.SobreArticulosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed EventArgs for the DTGalnetor2 events.
    ''' </summary>
    Public Class DTGalnetor2RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As DTGalnetor2Row

        ''' <summary>
        ''' Action from the base notification.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments unchanged.
        ''' </summary>
        Public Sub New(ByVal row As DTGalnetor2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers.
        ''' </summary>
        Public ReadOnly Property Row() As DTGalnetor2Row
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action of the notification.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTZensalix5DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTZensalix5Row)

        ''' <summary>
        ''' AlbaCAlmacen column, Decimal, ordinal 0. The schema here is the same as DTZensalix4's,
        ''' with the same names, types and alphabetical order.
        ''' </summary>
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' AlbaCProveedor column, Decimal, ordinal 1.
        ''' </summary>
        Private columnAlbaCProveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' DeptoArticulos column, Decimal, ordinal 2.
        ''' </summary>
        Private columnDeptoArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FamArticulos column, Decimal, ordinal 3.
        ''' </summary>
        Private columnFamArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' FicheroRapport column, String, ordinal 4.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' PrecioConIVA column, Boolean, ordinal 5.
        ''' </summary>
        Private columnPrecioConIVA As Global.System.Data.DataColumn

        ''' <summary>
        ''' Rapport column, Boolean, ordinal 6.
        ''' </summary>
        Private columnRapport As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaAlbaC column, String, ordinal 7.
        ''' </summary>
        Private columnRutaAlbaC As Global.System.Data.DataColumn

        ''' <summary>
        ''' RutaArticulos column, String, ordinal 8.
        ''' </summary>
        Private columnRutaArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' SobreArticulos column, Boolean, ordinal 9.
        ''' </summary>
        Private columnSobreArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' SubfamArticulos column, Decimal, ordinal 10.
        ''' </summary>
        Private columnSubfamArticulos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "DTZensalix5" and creates its eleven columns inside BeginInit and
        ''' EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTZensalix5"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings but adds no columns; InitVars must bind the fields later. table.DataSet
        ''' must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only on difference.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the AlbaCAlmacen column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Returns the AlbaCProveedor column, Decimal.
        ''' </summary>
        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        ''' <summary>
        ''' Returns the DeptoArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property DeptoArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptoArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FamArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property FamArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the FicheroRapport column, String.
        ''' </summary>
        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the PrecioConIVA column, Boolean.
        ''' </summary>
        Public ReadOnly Property PrecioConIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConIVA
            End Get
        End Property

        ''' <summary>
        ''' Returns the Rapport column, Boolean.
        ''' </summary>
        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        ''' <summary>
        ''' Returns the RutaAlbaC column, String.
        ''' </summary>
        Public ReadOnly Property RutaAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaAlbaC
            End Get
        End Property

        ''' <summary>
        ''' Returns the RutaArticulos column, String.
        ''' </summary>
        Public ReadOnly Property RutaArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the SobreArticulos column, Boolean.
        ''' </summary>
        Public ReadOnly Property SobreArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSobreArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the SubfamArticulos column, Decimal.
        ''' </summary>
        Public ReadOnly Property SubfamArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfamArticulos
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, including rows marked Deleted until accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; valid for 0 through Count - 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTZensalix5Row
            Get
                Return CType(Me.Rows(index),DTZensalix5Row)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging, raised after the base event.
        ''' </summary>
        Public Event DTZensalix5RowChanging As DTZensalix5RowChangeEventHandler

        ''' <summary>
        ''' Typed RowChanged, raised after the base event.
        ''' </summary>
        Public Event DTZensalix5RowChanged As DTZensalix5RowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleting.
        ''' </summary>
        Public Event DTZensalix5RowDeleting As DTZensalix5RowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleted.
        ''' </summary>
        Public Event DTZensalix5RowDeleted As DTZensalix5RowChangeEventHandler

        ''' <summary>
        ''' Appends a detached DTZensalix5Row. A DTZensalix4Row is refused at compile time despite
        ''' the identical columns.
        ''' </summary>
        Public Overloads Sub AddDTZensalix5Row(ByVal row As DTZensalix5Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy, with the fields rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTZensalix5DataTable = CType(MyBase.Clone,DTZensalix5DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory for new empty DTZensalix5 tables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTZensalix5DataTable()
        End Function

        ''' <summary>
        ''' Name-based rebinding of the eleven fields; a missing name gives Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnDeptoArticulos = MyBase.Columns("DeptoArticulos")
            Me.columnFamArticulos = MyBase.Columns("FamArticulos")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            Me.columnPrecioConIVA = MyBase.Columns("PrecioConIVA")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnRutaAlbaC = MyBase.Columns("RutaAlbaC")
            Me.columnRutaArticulos = MyBase.Columns("RutaArticulos")
            Me.columnSobreArticulos = MyBase.Columns("SobreArticulos")
            Me.columnSubfamArticulos = MyBase.Columns("SubfamArticulos")
        End Sub

        ''' <summary>
        ''' Adds the columns in the same alphabetical order as DTZensalix4 and sets no default
        ''' values, so new rows start as DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnDeptoArticulos = New Global.System.Data.DataColumn("DeptoArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptoArticulos)
            Me.columnFamArticulos = New Global.System.Data.DataColumn("FamArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamArticulos)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            Me.columnPrecioConIVA = New Global.System.Data.DataColumn("PrecioConIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConIVA)
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnRutaAlbaC = New Global.System.Data.DataColumn("RutaAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaAlbaC)
            Me.columnRutaArticulos = New Global.System.Data.DataColumn("RutaArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaArticulos)
            Me.columnSobreArticulos = New Global.System.Data.DataColumn("SobreArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSobreArticulos)
            Me.columnSubfamArticulos = New Global.System.Data.DataColumn("SubfamArticulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfamArticulos)
        End Sub

        ''' <summary>
        ''' Detached typed row; add it with AddDTZensalix5Row.
        ''' </summary>
        Public Function NewDTZensalix5Row() As DTZensalix5Row
            Return CType(Me.NewRow,DTZensalix5Row)
        End Function

        ''' <summary>
        ''' Makes every row of this table a DTZensalix5Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTZensalix5Row(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTZensalix5Row)
        End Function

        ''' <summary>
        ''' Base RowChanged first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTZensalix5RowChanged(Me, New DTZensalix5RowChangeEvent(CType(e.Row,DTZensalix5Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTZensalix5RowChanging(Me, New DTZensalix5RowChangeEvent(CType(e.Row,DTZensalix5Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTZensalix5RowDeleted(Me, New DTZensalix5RowChangeEvent(CType(e.Row,DTZensalix5Row), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleting first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTZensalix5RowDeleting(Me, New DTZensalix5RowChangeEvent(CType(e.Row,DTZensalix5Row), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted row behind.
        ''' </summary>
        Public Sub RemoveDTZensalix5Row(ByVal row As DTZensalix5Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTZensalix5Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table, cached once.
        ''' </summary>
        Private tableDTZensalix5 As DTZensalix5DataTable

        ''' <summary>
        ''' Built from the builder that NewRowFromBuilder receives.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts the already-set table once.
            Me.tableDTZensalix5 = CType(Me.Table,DTZensalix5DataTable)
        End Sub

        ''' <summary>
        ''' AlbaCAlmacen as Decimal; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.AlbaCAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AlbaCProveedor as Decimal.
        ''' </summary>
        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.AlbaCProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DeptoArticulos as Decimal.
        ''' </summary>
        Public Property DeptoArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.DeptoArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptoArticulos' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.DeptoArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FamArticulos as Decimal.
        ''' </summary>
        Public Property FamArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.FamArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FamArticulos' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.FamArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FicheroRapport as String.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConIVA as Boolean.
        ''' </summary>
        Public Property PrecioConIVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.PrecioConIVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConIVA' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.PrecioConIVAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rapport as Boolean.
        ''' </summary>
        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.RapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaAlbaC as String.
        ''' </summary>
        Public Property RutaAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.RutaAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaAlbaC' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.RutaAlbaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaArticulos as String.
        ''' </summary>
        Public Property RutaArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.RutaArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaArticulos' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.RutaArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SobreArticulos as Boolean.
        ''' </summary>
        Public Property SobreArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.SobreArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SobreArticulos' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.SobreArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubfamArticulos as Decimal, the last row property. Like the rest, it throws on DBNull
        ''' because this row class has no IsNull helpers.
        ''' </summary>
        Public Property SubfamArticulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix5.SubfamArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubfamArticulos' in table 'DTZensalix5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix5.SubfamArticulosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed EventArgs for the DTZensalix5 events.
    ''' </summary>
    Public Class DTZensalix5RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As DTZensalix5Row

        ''' <summary>
        ''' Action from the base notification.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments unchanged.
        ''' </summary>
        Public Sub New(ByVal row As DTZensalix5Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed row for handlers.
        ''' </summary>
        Public ReadOnly Property Row() As DTZensalix5Row
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action of the notification.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
