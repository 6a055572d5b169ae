Option Strict Off
Option Explicit On

Namespace DsPreciosProgramadosTableAdapters
    
    Partial Public Class PreciosProgramados_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Builds the adapter that writes DataTable changes back to PreciosProgramados_Lineas. It
        ''' sets up a table mapping, a DELETE and an UPDATE that both require every original column
        ''' value to still match, and an INSERT. The INSERT and UPDATE each read the row back after
        ''' writing it. A column added to the table has to be added in seven places: the mapping,
        ''' the INSERT column list, the VALUES list, the UPDATE SET list, both WHERE clauses and the
        ''' read-back SELECT lists, plus the matching Current and Original parameters. If it is left
        ''' out of a WHERE clause, changes to that column made by another session go undetected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            ' Each call creates a new adapter and replaces the previous one in _adapter, along
            ' with every command and parameter attached to it.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' The mapping is built up as a local object and reaches the adapter only when it is
            ' added to TableMappings after the last column pair. Column pairs are looked up by
            ' name, not by the order they were added, so the sequence below has no effect on Fill
            ' or Update. It follows the table's column order, which makes it easy to compare
            ' against the SQL lists further down.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill places a result set under the source name "Table" unless told otherwise.
            ' Mapping that name here sends the rows into the typed PreciosProgramados_Lineas table
            ' instead of creating a new table literally named "Table".
            tableMapping.SourceTable = "Table"
            ' When the adapter is handed a DataTable to save, it finds its mapping by comparing
            ' DataSetTable with that table's TableName. If the two differ and MissingMappingAction
            ' is left at Passthrough, it falls back to a default mapping with no column pairs.
            ' Rows would still reach the right columns then only because every pair below maps a
            ' name to itself.
            tableMapping.DataSetTable = "PreciosProgramados_Lineas"
            ' In each pair, the first name is the result-set column and the second is the
            ' DataTable column. They are identical throughout, so renaming a column in SQL means
            ' renaming it on both sides here as well.
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            ' A result column with no pair here is not dropped. Under the adapter's default
            ' MissingMappingAction of Passthrough it goes to the DataTable column with the same
            ' name, so these identity pairs change nothing at run time; only a pair whose two
            ' names differ would change where a value lands. Adding the same source name twice
            ' makes ColumnMappings.Add throw an ArgumentException, so a pasted duplicate line
            ' fails as soon as InitAdapter runs rather than at the first Fill or Update.
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            ' Every parameter below declares Tipo with precision 1 and scale 0, so it can only
            ' hold the ten values 0 to 9. For a fixed Codigo, Perfil and Linea, the read-back
            ' filter can therefore tell apart at most ten lines.
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            ' Linea is a five-digit whole number from 0 to 99999, so 100000 has one digit too
            ' many. The read-back WHERE clauses test the key in the order Codigo, Linea, Perfil,
            ' Tipo, while every column list uses Codigo, Perfil, Tipo, Linea. The order of AND
            ' terms does not change which row is found.
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            ' Articulo is a whole number of up to 13 digits. It is checked for concurrency but is
            ' not in the read-back filter. An UPDATE that changes only Articulo therefore still
            ' finds the row at its unchanged Codigo, Perfil, Tipo and Linea and copies the stored
            ' Articulo back into the DataRow.
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            ' Descripcion is the only one of the 72 columns whose parameters use
            ' SqlDbType.VarChar. The other 71 are SqlDbType.Decimal with a fixed precision and
            ' scale, so Descripcion is the one value whose equality test is textual rather than
            ' numeric.
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            ' From Pvp1 on, a column's 1-based position in this mapping equals its position in the
            ' INSERT column list, the VALUES list, the SET list and both read-back SELECT lists.
            ' Its 0-based index in the DELETE and INSERT parameter collections is one less. Pvp1
            ' is seventh, so it is the seventh INSERT column and parameter index 6.
            tableMapping.ColumnMappings.Add("Pvp1", "Pvp1")
            ' Pvp2 to Pvp5 share Pvp1's shape of precision 14 and scale 5 in every command. A
            ' price of 25 travels as 25.00000, while 1.234567 carries one more decimal place than
            ' the shape holds.
            tableMapping.ColumnMappings.Add("Pvp2", "Pvp2")
            tableMapping.ColumnMappings.Add("Pvp3", "Pvp3")
            tableMapping.ColumnMappings.Add("Pvp4", "Pvp4")
            ' Pvp5 is the last plain price, at position 11. The proportion columns start straight
            ' after it at position 12.
            tableMapping.ColumnMappings.Add("Pvp5", "Pvp5")
            ' Proportion numbering starts at 2: no price has a Proporcion1 column. The 1-based
            ' position of PvpN_ProporcionK in every list is 12 + 8 × (N − 1) + (K − 2). For
            ' Pvp1_Proporcion2 that gives 12 + 0 + 0 = 12.
            tableMapping.ColumnMappings.Add("Pvp1_Proporcion2", "Pvp1_Proporcion2")
            tableMapping.ColumnMappings.Add("Pvp1_Proporcion3", "Pvp1_Proporcion3")
            tableMapping.ColumnMappings.Add("Pvp1_Proporcion4", "Pvp1_Proporcion4")
            tableMapping.ColumnMappings.Add("Pvp1_Proporcion5", "Pvp1_Proporcion5")
            tableMapping.ColumnMappings.Add("Pvp1_Proporcion6", "Pvp1_Proporcion6")
            tableMapping.ColumnMappings.Add("Pvp1_Proporcion7", "Pvp1_Proporcion7")
            tableMapping.ColumnMappings.Add("Pvp1_Proporcion8", "Pvp1_Proporcion8")
            ' Pvp1_Proporcion9 sits at 12 + 0 + 7 = 19 and closes the Pvp1 block. The stride of
            ' eight places Pvp2's first proportion at 20.
            tableMapping.ColumnMappings.Add("Pvp1_Proporcion9", "Pvp1_Proporcion9")
            ' Pvp2's block covers positions 20 to 27. Worked: Pvp2_Proporcion5 is at 12 + 8 + 3 =
            ' 23.
            tableMapping.ColumnMappings.Add("Pvp2_Proporcion2", "Pvp2_Proporcion2")
            tableMapping.ColumnMappings.Add("Pvp2_Proporcion3", "Pvp2_Proporcion3")
            tableMapping.ColumnMappings.Add("Pvp2_Proporcion4", "Pvp2_Proporcion4")
            tableMapping.ColumnMappings.Add("Pvp2_Proporcion5", "Pvp2_Proporcion5")
            tableMapping.ColumnMappings.Add("Pvp2_Proporcion6", "Pvp2_Proporcion6")
            tableMapping.ColumnMappings.Add("Pvp2_Proporcion7", "Pvp2_Proporcion7")
            tableMapping.ColumnMappings.Add("Pvp2_Proporcion8", "Pvp2_Proporcion8")
            tableMapping.ColumnMappings.Add("Pvp2_Proporcion9", "Pvp2_Proporcion9")
            ' Pvp3's block covers positions 28 to 35. Worked: Pvp3_Proporcion7 is at 12 + 16 + 5 =
            ' 33.
            tableMapping.ColumnMappings.Add("Pvp3_Proporcion2", "Pvp3_Proporcion2")
            tableMapping.ColumnMappings.Add("Pvp3_Proporcion3", "Pvp3_Proporcion3")
            tableMapping.ColumnMappings.Add("Pvp3_Proporcion4", "Pvp3_Proporcion4")
            tableMapping.ColumnMappings.Add("Pvp3_Proporcion5", "Pvp3_Proporcion5")
            tableMapping.ColumnMappings.Add("Pvp3_Proporcion6", "Pvp3_Proporcion6")
            tableMapping.ColumnMappings.Add("Pvp3_Proporcion7", "Pvp3_Proporcion7")
            tableMapping.ColumnMappings.Add("Pvp3_Proporcion8", "Pvp3_Proporcion8")
            tableMapping.ColumnMappings.Add("Pvp3_Proporcion9", "Pvp3_Proporcion9")
            ' Pvp4's block covers positions 36 to 43. Pvp4_Proporcion2 is at 12 + 24 + 0 = 36.
            tableMapping.ColumnMappings.Add("Pvp4_Proporcion2", "Pvp4_Proporcion2")
            tableMapping.ColumnMappings.Add("Pvp4_Proporcion3", "Pvp4_Proporcion3")
            tableMapping.ColumnMappings.Add("Pvp4_Proporcion4", "Pvp4_Proporcion4")
            tableMapping.ColumnMappings.Add("Pvp4_Proporcion5", "Pvp4_Proporcion5")
            tableMapping.ColumnMappings.Add("Pvp4_Proporcion6", "Pvp4_Proporcion6")
            tableMapping.ColumnMappings.Add("Pvp4_Proporcion7", "Pvp4_Proporcion7")
            tableMapping.ColumnMappings.Add("Pvp4_Proporcion8", "Pvp4_Proporcion8")
            tableMapping.ColumnMappings.Add("Pvp4_Proporcion9", "Pvp4_Proporcion9")
            ' Pvp5's block covers positions 44 to 51. Pvp5_Proporcion9, at 12 + 32 + 7 = 51, is
            ' the last proportion column, and five blocks of eight make the 40 proportion columns.
            tableMapping.ColumnMappings.Add("Pvp5_Proporcion2", "Pvp5_Proporcion2")
            tableMapping.ColumnMappings.Add("Pvp5_Proporcion3", "Pvp5_Proporcion3")
            tableMapping.ColumnMappings.Add("Pvp5_Proporcion4", "Pvp5_Proporcion4")
            tableMapping.ColumnMappings.Add("Pvp5_Proporcion5", "Pvp5_Proporcion5")
            tableMapping.ColumnMappings.Add("Pvp5_Proporcion6", "Pvp5_Proporcion6")
            tableMapping.ColumnMappings.Add("Pvp5_Proporcion7", "Pvp5_Proporcion7")
            tableMapping.ColumnMappings.Add("Pvp5_Proporcion8", "Pvp5_Proporcion8")
            tableMapping.ColumnMappings.Add("Pvp5_Proporcion9", "Pvp5_Proporcion9")
            ' Precio_Base_Combinado1 to 5 occupy positions 52 to 56, right after the last
            ' proportion.
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado1", "Precio_Base_Combinado1")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado2", "Precio_Base_Combinado2")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado3", "Precio_Base_Combinado3")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado4", "Precio_Base_Combinado4")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado5", "Precio_Base_Combinado5")
            ' Precio_Aux_Combinado1 to 5 occupy positions 57 to 61.
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado1", "Precio_Aux_Combinado1")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado2", "Precio_Aux_Combinado2")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado3", "Precio_Aux_Combinado3")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado4", "Precio_Aux_Combinado4")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado5", "Precio_Aux_Combinado5")
            ' Precio_Rebajas1 to 3 occupy positions 62 to 64.
            tableMapping.ColumnMappings.Add("Precio_Rebajas1", "Precio_Rebajas1")
            tableMapping.ColumnMappings.Add("Precio_Rebajas2", "Precio_Rebajas2")
            tableMapping.ColumnMappings.Add("Precio_Rebajas3", "Precio_Rebajas3")
            ' Dto_Rebajas1 to 3 occupy positions 65 to 67.
            tableMapping.ColumnMappings.Add("Dto_Rebajas1", "Dto_Rebajas1")
            tableMapping.ColumnMappings.Add("Dto_Rebajas2", "Dto_Rebajas2")
            tableMapping.ColumnMappings.Add("Dto_Rebajas3", "Dto_Rebajas3")
            ' Dto1 to Dto5 occupy positions 68 to 72. The group sizes add up to the full count: 6
            ' + 5 + 40 + 5 + 5 + 3 + 3 + 5 = 72.
            tableMapping.ColumnMappings.Add("Dto1", "Dto1")
            tableMapping.ColumnMappings.Add("Dto2", "Dto2")
            tableMapping.ColumnMappings.Add("Dto3", "Dto3")
            tableMapping.ColumnMappings.Add("Dto4", "Dto4")
            ' Dto5 closes every column list in the SQL below as well, so a column appended after
            ' it belongs after Dto5 in each list and after @Dto5 or @Original_Dto5 in the
            ' parameter text. That keeps the position rule above intact for every command.
            tableMapping.ColumnMappings.Add("Dto5", "Dto5")
            ' The mapping holds 72 pairs, one per column of PreciosProgramados_Lineas. The DELETE
            ' has 72 parameters, the INSERT 72 and the UPDATE 144 (72 Current plus 72 Original).
            ' These counts must stay in step when a column is added or removed.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The DELETE handles rows in the Deleted state. Those rows are removed from the
            ' DataTable only after this statement reports one affected row.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The command keeps a reference to the connection held at this moment.
            ' DataAdapter.Update opens that connection if it is closed and closes it again
            ' afterwards, so callers need not open it first.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletes the row only when all 72 stored values still equal the values the row had
            ' when it was loaded. If another session changed any column in the meantime, nothing
            ' matches and the statement affects zero rows. DataAdapter.Update then raises
            ' DBConcurrencyException, unless ContinueUpdateOnError is set, instead of silently
            ' removing a row someone else edited. Each clause is a plain equality with no IS NULL
            ' alternative, so a stored NULL in any of these columns never satisfies its clause
            ' under SQL's null comparison rules.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PreciosProgramados_Lineas] WHERE (([Codigo] = @Original_Codigo) AND"& _ 
                " ([Perfil] = @Original_Perfil) AND ([Tipo] = @Original_Tipo) AND ([Linea] = @Ori"& _ 
                "ginal_Linea) AND ([Articulo] = @Original_Articulo) AND ([Descripcion] = @Origin"& _ 
                "al_Descripcion) AND ([Pvp1] = @Original_Pvp1) AND ([Pvp2] = @Original_Pvp2) AND "& _ 
                "([Pvp3] = @Original_Pvp3) AND ([Pvp4] = @Original_Pvp4) AND ([Pvp5] = @Original_"& _ 
                "Pvp5) AND ([Pvp1_Proporcion2] = @Original_Pvp1_Proporcion2) AND ([Pvp1_Proporcio"& _ 
                "n3] = @Original_Pvp1_Proporcion3) AND ([Pvp1_Proporcion4] = @Original_Pvp1_Propo"& _ 
                "rcion4) AND ([Pvp1_Proporcion5] = @Original_Pvp1_Proporcion5) AND ([Pvp1_Proporc"& _ 
                "ion6] = @Original_Pvp1_Proporcion6) AND ([Pvp1_Proporcion7] = @Original_Pvp1_Pro"& _ 
                "porcion7) AND ([Pvp1_Proporcion8] = @Original_Pvp1_Proporcion8) AND ([Pvp1_Propo"& _ 
                "rcion9] = @Original_Pvp1_Proporcion9) AND ([Pvp2_Proporcion2] = @Original_Pvp2_P"& _ 
                "roporcion2) AND ([Pvp2_Proporcion3] = @Original_Pvp2_Proporcion3) AND ([Pvp2_Pro"& _ 
                "porcion4] = @Original_Pvp2_Proporcion4) AND ([Pvp2_Proporcion5] = @Original_Pvp2"& _ 
                "_Proporcion5) AND ([Pvp2_Proporcion6] = @Original_Pvp2_Proporcion6) AND ([Pvp2_P"& _ 
                "roporcion7] = @Original_Pvp2_Proporcion7) AND ([Pvp2_Proporcion8] = @Original_Pv"& _ 
                "p2_Proporcion8) AND ([Pvp2_Proporcion9] = @Original_Pvp2_Proporcion9) AND ([Pvp3"& _ 
                "_Proporcion2] = @Original_Pvp3_Proporcion2) AND ([Pvp3_Proporcion3] = @Original_P"& _ 
                "vp3_Proporcion3) AND ([Pvp3_Proporcion4] = @Original_Pvp3_Proporcion4) AND ([Pvp"& _ 
                "3_Proporcion5] = @Original_Pvp3_Proporcion5) AND ([Pvp3_Proporcion6] = @Original_"& _ 
                "Pvp3_Proporcion6) AND ([Pvp3_Proporcion7] = @Original_Pvp3_Proporcion7) AND ([Pvp"& _ 
                "3_Proporcion8] = @Original_Pvp3_Proporcion8) AND ([Pvp3_Proporcion9] = @Original_"& _ 
                "Pvp3_Proporcion9) AND ([Pvp4_Proporcion2] = @Original_Pvp4_Proporcion2) AND ([Pv"& _ 
                "p4_Proporcion3] = @Original_Pvp4_Proporcion3) AND ([Pvp4_Proporcion4] = @Origina"& _ 
                "l_Pvp4_Proporcion4) AND ([Pvp4_Proporcion5] = @Original_Pvp4_Proporcion5) AND (["& _ 
                "Pvp4_Proporcion6] = @Original_Pvp4_Proporcion6) AND ([Pvp4_Proporcion7] = @Origi"& _ 
                "nal_Pvp4_Proporcion7) AND ([Pvp4_Proporcion8] = @Original_Pvp4_Proporcion8) AND "& _ 
                "([Pvp4_Proporcion9] = @Original_Pvp4_Proporcion9) AND ([Pvp5_Proporcion2] = @Ori"& _ 
                "ginal_Pvp5_Proporcion2) AND ([Pvp5_Proporcion3] = @Original_Pvp5_Proporcion3) AN"& _ 
                "D ([Pvp5_Proporcion4] = @Original_Pvp5_Proporcion4) AND ([Pvp5_Proporcion5] = @Or"& _ 
                "iginal_Pvp5_Proporcion5) AND ([Pvp5_Proporcion6] = @Original_Pvp5_Proporcion6) AN"& _ 
                "D ([Pvp5_Proporcion7] = @Original_Pvp5_Proporcion7) AND ([Pvp5_Proporcion8] = @O"& _ 
                "riginal_Pvp5_Proporcion8) AND ([Pvp5_Proporcion9] = @Original_Pvp5_Proporcion9) "& _ 
                "AND ([Precio_Base_Combinado1] = @Original_Precio_Base_Combinado1) AND ([Precio_B"& _ 
                "ase_Combinado2] = @Original_Precio_Base_Combinado2) AND ([Precio_Base_Combinado3"& _ 
                "] = @Original_Precio_Base_Combinado3) AND ([Precio_Base_Combinado4] = @Original_"& _ 
                "Precio_Base_Combinado4) AND ([Precio_Base_Combinado5] = @Original_Precio_Base_Co"& _ 
                "mbinado5) AND ([Precio_Aux_Combinado1] = @Original_Precio_Aux_Combinado1) AND (["& _ 
                "Precio_Aux_Combinado2] = @Original_Precio_Aux_Combinado2) AND ([Precio_Aux_Combi"& _ 
                "nado3] = @Original_Precio_Aux_Combinado3) AND ([Precio_Aux_Combinado4] = @Origina"& _ 
                "l_Precio_Aux_Combinado4) AND ([Precio_Aux_Combinado5] = @Original_Precio_Aux_Comb"& _ 
                "inado5) AND ([Precio_Rebajas1] = @Original_Precio_Rebajas1) AND ([Precio_Rebajas"& _ 
                "2] = @Original_Precio_Rebajas2) AND ([Precio_Rebajas3] = @Original_Precio_Rebajas"& _ 
                "3) AND ([Dto_Rebajas1] = @Original_Dto_Rebajas1) AND ([Dto_Rebajas2] = @Original_"& _ 
                "Dto_Rebajas2) AND ([Dto_Rebajas3] = @Original_Dto_Rebajas3) AND ([Dto1] = @Origin"& _ 
                "al_Dto1) AND ([Dto2] = @Original_Dto2) AND ([Dto3] = @Original_Dto3) AND ([Dto4] "& _ 
                "= @Original_Dto4) AND ([Dto5] = @Original_Dto5))"
            ' CommandType.Text with parameters makes SqlClient send the batch as a parameterized
            ' call. Row values reach the server only through the parameters below and are never
            ' spliced into the SQL text.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' A deleted DataRow keeps only its Original version, and reading Current from it
            ' throws DeletedRowInaccessibleException, so every DELETE parameter uses
            ' DataRowVersion.Original. Precision 3 and scale 0 declare a whole number of at most
            ' three digits, 0 to 999.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Perfil has the same three-digit whole-number shape as Codigo, 0 to 999.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Tipo has precision 1 and scale 0, a single digit from 0 to 9. It is also one of the
            ' four columns the read-back SELECT uses to find the row.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Linea has precision 5 and scale 0, from 0 to 99999. It is the fourth read-back
            ' filter together with Codigo, Perfil and Tipo.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Articulo has precision 13 and scale 0: a whole number of up to 13 digits.
            ' 1234567890123 fits; a 14-digit number does not.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' VarChar with size 0 makes SqlClient size the parameter from each value's length at
            ' execute time, so the only length limit is the column's own. VarChar sends
            ' non-Unicode text. In the WHERE comparison, SQL Server ignores trailing spaces and
            ' follows the column's collation, so "ABC" and "ABC " count as equal for the
            ' concurrency check.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Prices are decimal parameters with precision 14 and scale 5: up to 9 digits before
            ' the point and 5 after, so the largest value is 999999999.99999. A value loaded at
            ' scale 5 is sent back at scale 5, so a price of 12.5 held as 12.50000 compares
            ' exactly equal in the WHERE clause, with none of the drift a floating-point type
            ' would add.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Pvp2 reads the row's Original version, which is not always what Fill first
            ' loaded. A successful Update runs AcceptChanges on each saved row
            ' (AcceptChangesDuringUpdate defaults to true), and that copies Current into Original.
            ' A later delete of the same row therefore checks against the values as last saved,
            ' not as first read.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The last three empty strings are the XML schema collection's database, owning schema
            ' and name. They only take effect for SqlDbType.Xml, so they carry nothing for these
            ' Decimal parameters.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Size is 0 for every Decimal parameter. SqlClient does not use size for this type;
            ' the precision and scale that follow define the value's shape.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Worked limits for the precision 14, scale 5 shape: 123456789.12345 uses all nine
            ' integer and five fractional digits and fits, while 1000000000 needs ten integer
            ' digits and does not.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Each of the five sale prices has eight proportion columns, numbered 2 to 9, making
            ' 40 in all. Every one uses the same precision 14 and scale 5 shape as the prices.
            ' Adding a tenth proportion means repeating it for all five prices in every statement
            ' and parameter block.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Each @Original_ name appears exactly once in the DELETE text. If a name in the text
            ' has no parameter here, the server rejects the batch because the variable is not
            ' declared. A parameter added here but never named in the text is declared and left
            ' unused.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Direction Input means nothing flows back through these parameters. A DELETE returns
            ' only its affected-row count, and no read-back SELECT follows it as one does for
            ' INSERT and UPDATE.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Worked: Pvp1_Proporcion6 is at 12 + 0 + 4 = 16, so it is DELETE parameter index 15.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' SourceColumn is translated through the column mappings above to find the DataTable
            ' column whose value is read, so it names the result-set side of a pair. Here both
            ' sides are the same, so a renamed DataTable column would need its mapping pair
            ' changed, not only this argument.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Worked: Pvp2_Proporcion6 is at 12 + 8 + 4 = 24, DELETE index 23.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Pvp3_Proporcion2 opens the Pvp3 block at position 28, DELETE index 27.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Worked: Pvp3_Proporcion6 is at 12 + 16 + 4 = 32, DELETE index 31.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Pvp4_Proporcion2 opens the Pvp4 block at position 36, DELETE index 35.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Pvp5_Proporcion2 opens the last proportion block at position 44, DELETE index 43.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Pvp5_Proporcion9 is DELETE index 50, the 51st parameter. Indexes 51 to 71 cover the
            ' combined prices, markdown prices and discounts.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Precio_Base_Combinado1 to 5 follow the five sale prices one for one and use the
            ' price shape: precision 14, scale 5.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Precio_Base_Combinado2 is at position 53, DELETE index 52.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Precio_Aux_Combinado1 to 5 follow the same one-per-price pattern and shape as the
            ' base combined prices above.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Precio_Aux_Combinado2 is at position 58, DELETE index 57.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' There are only three markdown prices, not five; their numbering does not line up
            ' with Pvp1 to Pvp5.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Precio_Rebajas2 is at position 63, DELETE index 62.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Dto_Rebajas1 to Dto_Rebajas3 use precision 14 and scale 5, the same as the prices.
            ' They do not use the 5,2 shape of Dto1 to Dto5, so a value that fits one discount
            ' family may not fit the other.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Worked: 12.34567 fits the precision 14, scale 5 shape used by Dto_Rebajas2, but it
            ' has three more decimal places than the precision 5, scale 2 shape of Dto1 to Dto5
            ' holds.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Dto1 to Dto5 are precision 5 and scale 2: at most three digits before the point and
            ' two after, with 999.99 as the largest value. A value such as 12.345 carries one more
            ' decimal place than this shape holds.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Worked for the Dto shape: 12.5 travels as 12.50 and fits, while 1000 needs four
            ' integer digits where three are allowed.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Dto5 is DELETE index 71, so the DELETE holds exactly 72 parameters, one
            ' per mapped column, at indexes 0 to 71.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The INSERT handles rows in the Added state. Rows that are Modified or Deleted go to
            ' the UPDATE and DELETE commands, one statement per row.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The INSERT uses the same connection reference as the DELETE. When the caller wraps
            ' Update in a transaction, the commands must be enlisted in it as well, because each
            ' command carries its own Transaction property.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' This command sends two statements in one batch, separated by CR LF (ChrW(13) and
            ' ChrW(10)): the INSERT, then a SELECT of the row just written. SqlCommand's
            ' UpdatedRowSource defaults to Both, so the adapter copies the returned row into the
            ' DataRow and the row ends up holding what the table actually stored. The read-back
            ' filters only on Codigo, Linea, Perfil and Tipo, so those four values together must
            ' identify a single line. Otherwise the refresh can load another line's prices into
            ' this row. The column list and the VALUES list match by position: the nth column
            ' takes the nth parameter, so they have to be edited together and kept in the same
            ' order.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PreciosProgramados_Lineas] ([Codigo], [Perfil], [Tipo], [Linea], [Ar"& _ 
                "ticulo], [Descripcion], [Pvp1], [Pvp2], [Pvp3], [Pvp4], [Pvp5], [Pvp1_Proporcio"& _ 
                "n2], [Pvp1_Proporcion3], [Pvp1_Proporcion4], [Pvp1_Proporcion5], [Pvp1_Proporcio"& _ 
                "n6], [Pvp1_Proporcion7], [Pvp1_Proporcion8], [Pvp1_Proporcion9], [Pvp2_Proporcio"& _ 
                "n2], [Pvp2_Proporcion3], [Pvp2_Proporcion4], [Pvp2_Proporcion5], [Pvp2_Proporcio"& _ 
                "n6], [Pvp2_Proporcion7], [Pvp2_Proporcion8], [Pvp2_Proporcion9], [Pvp3_Proporcio"& _ 
                "n2], [Pvp3_Proporcion3], [Pvp3_Proporcion4], [Pvp3_Proporcion5], [Pvp3_Proporcio"& _ 
                "n6], [Pvp3_Proporcion7], [Pvp3_Proporcion8], [Pvp3_Proporcion9], [Pvp4_Proporcio"& _ 
                "n2], [Pvp4_Proporcion3], [Pvp4_Proporcion4], [Pvp4_Proporcion5], [Pvp4_Proporcio"& _ 
                "n6], [Pvp4_Proporcion7], [Pvp4_Proporcion8], [Pvp4_Proporcion9], [Pvp5_Proporcio"& _ 
                "n2], [Pvp5_Proporcion3], [Pvp5_Proporcion4], [Pvp5_Proporcion5], [Pvp5_Proporcio"& _ 
                "n6], [Pvp5_Proporcion7], [Pvp5_Proporcion8], [Pvp5_Proporcion9], [Precio_Base_Co"& _ 
                "mbinado1], [Precio_Base_Combinado2], [Precio_Base_Combinado3], [Precio_Base_Comb"& _ 
                "inado4], [Precio_Base_Combinado5], [Precio_Aux_Combinado1], [Precio_Aux_Combinad"& _ 
                "o2], [Precio_Aux_Combinado3], [Precio_Aux_Combinado4], [Precio_Aux_Combinado5], "& _ 
                "[Precio_Rebajas1], [Precio_Rebajas2], [Precio_Rebajas3], [Dto_Rebajas1], [Dto_Re"& _ 
                "bajas2], [Dto_Rebajas3], [Dto1], [Dto2], [Dto3], [Dto4], [Dto5]) VALUES (@Codigo"& _ 
                ", @Perfil, @Tipo, @Linea, @Articulo, @Descripcion, @Pvp1, @Pvp2, @Pvp3, @Pvp4, @"& _ 
                "Pvp5, @Pvp1_Proporcion2, @Pvp1_Proporcion3, @Pvp1_Proporcion4, @Pvp1_Proporcion5"& _ 
                ", @Pvp1_Proporcion6, @Pvp1_Proporcion7, @Pvp1_Proporcion8, @Pvp1_Proporcion9, @P"& _ 
                "vp2_Proporcion2, @Pvp2_Proporcion3, @Pvp2_Proporcion4, @Pvp2_Proporcion5, @Pvp2_"& _ 
                "Proporcion6, @Pvp2_Proporcion7, @Pvp2_Proporcion8, @Pvp2_Proporcion9, @Pvp3_Prop"& _ 
                "orcion2, @Pvp3_Proporcion3, @Pvp3_Proporcion4, @Pvp3_Proporcion5, @Pvp3_Proporcio"& _ 
                "n6, @Pvp3_Proporcion7, @Pvp3_Proporcion8, @Pvp3_Proporcion9, @Pvp4_Proporcion2, "& _ 
                "@Pvp4_Proporcion3, @Pvp4_Proporcion4, @Pvp4_Proporcion5, @Pvp4_Proporcion6, @Pvp"& _ 
                "4_Proporcion7, @Pvp4_Proporcion8, @Pvp4_Proporcion9, @Pvp5_Proporcion2, @Pvp5_Pr"& _ 
                "oporcion3, @Pvp5_Proporcion4, @Pvp5_Proporcion5, @Pvp5_Proporcion6, @Pvp5_Propor"& _ 
                "cion7, @Pvp5_Proporcion8, @Pvp5_Proporcion9, @Precio_Base_Combinado1, @Precio_Ba"& _ 
                "se_Combinado2, @Precio_Base_Combinado3, @Precio_Base_Combinado4, @Precio_Base_Co"& _ 
                "mbinado5, @Precio_Aux_Combinado1, @Precio_Aux_Combinado2, @Precio_Aux_Combinado3"& _ 
                ", @Precio_Aux_Combinado4, @Precio_Aux_Combinado5, @Precio_Rebajas1, @Precio_Reba"& _ 
                "jas2, @Precio_Rebajas3, @Dto_Rebajas1, @Dto_Rebajas2, @Dto_Rebajas3, @Dto1, @Dto"& _ 
                "2, @Dto3, @Dto4, @Dto5);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, P"& _ 
                "erfil, Tipo, Linea, Articulo, Descripcion, Pvp1, Pvp2, Pvp3, Pvp4, Pvp5, Pvp1_P"& _ 
                "roporcion2, Pvp1_Proporcion3, Pvp1_Proporcion4, Pvp1_Proporcion5, Pvp1_Proporcio"& _ 
                "n6, Pvp1_Proporcion7, Pvp1_Proporcion8, Pvp1_Proporcion9, Pvp2_Proporcion2, Pvp2"& _ 
                "_Proporcion3, Pvp2_Proporcion4, Pvp2_Proporcion5, Pvp2_Proporcion6, Pvp2_Proporc"& _ 
                "ion7, Pvp2_Proporcion8, Pvp2_Proporcion9, Pvp3_Proporcion2, Pvp3_Proporcion3, Pv"& _ 
                "p3_Proporcion4, Pvp3_Proporcion5, Pvp3_Proporcion6, Pvp3_Proporcion7, Pvp3_Propo"& _ 
                "rcion8, Pvp3_Proporcion9, Pvp4_Proporcion2, Pvp4_Proporcion3, Pvp4_Proporcion4, "& _ 
                "Pvp4_Proporcion5, Pvp4_Proporcion6, Pvp4_Proporcion7, Pvp4_Proporcion8, Pvp4_Pro"& _ 
                "porcion9, Pvp5_Proporcion2, Pvp5_Proporcion3, Pvp5_Proporcion4, Pvp5_Proporcion5"& _ 
                ", Pvp5_Proporcion6, Pvp5_Proporcion7, Pvp5_Proporcion8, Pvp5_Proporcion9, Precio"& _ 
                "_Base_Combinado1, Precio_Base_Combinado2, Precio_Base_Combinado3, Precio_Base_Co"& _ 
                "mbinado4, Precio_Base_Combinado5, Precio_Aux_Combinado1, Precio_Aux_Combinado2, "& _ 
                "Precio_Aux_Combinado3, Precio_Aux_Combinado4, Precio_Aux_Combinado5, Precio_Reba"& _ 
                "jas1, Precio_Rebajas2, Precio_Rebajas3, Dto_Rebajas1, Dto_Rebajas2, Dto_Rebajas3"& _ 
                ", Dto1, Dto2, Dto3, Dto4, Dto5 FROM PreciosProgramados_Lineas WHERE (Codigo = @Co"& _ 
                "digo) AND (Linea = @Linea) AND (Perfil = @Perfil) AND (Tipo = @Tipo)"
            ' CommandType.Text is also SqlCommand's default. Under Text both statements travel as
            ' one batch and share one parameter set, which is why the SELECT can use @Codigo,
            ' @Linea, @Perfil and @Tipo without parameters of its own. With StoredProcedure,
            ' SqlClient would treat the whole string as a procedure name.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' A newly added DataRow has no Original version, so INSERT parameters read
            ' DataRowVersion.Current. SourceColumnNullMapping is false and the value argument is
            ' Nothing, so each value comes from the row at execute time. No IS NULL companion
            ' parameter exists, which is why the WHERE clauses elsewhere have no null branch.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Codigo is used twice in the batch, once in VALUES and once in the read-back WHERE,
            ' and this single parameter supplies both. A Codigo of 1000 does not fit the
            ' three-digit shape.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Tipo also feeds both VALUES and the read-back filter. An Added row with Tipo 4 is
            ' read back by matching Tipo = 4 together with the same Codigo, Linea and Perfil.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Linea is the third key value the read-back SELECT reuses from this INSERT, and it
            ' is the second AND term in that filter.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Articulo appears only in VALUES. The read-back SELECT finds the row without it, and
            ' whatever the table stored for Articulo is then copied into the DataRow along with
            ' every other column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The INSERT's Descripcion uses the same length-inferred VarChar sizing as the
            ' DELETE's, so the table column's declared length is the only limit.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' INSERT prices reuse the precision 14, scale 5 shape. A value read back by the
            ' trailing SELECT returns at scale 5, so 7.1 comes back as 7.10000.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' These parameters read the DataRow as it was edited before Update. The read-back then
            ' overwrites the row's Current values with what the table stored, and once
            ' AcceptChanges runs, the Original version matches too, ready for a later UPDATE or
            ' DELETE check.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' If the VALUES list ever held fewer entries than the column list, the server would
            ' reject the INSERT outright rather than shift values along, because the two counts
            ' must match. Pvp1_Proporcion2 is the twelfth entry in both lists.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pvp2_Proporcion2 is the twentieth VALUES entry and INSERT parameter index 19.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pvp3_Proporcion2 is the 28th VALUES entry and INSERT parameter index 27.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pvp4_Proporcion2 is the 36th VALUES entry and INSERT parameter index 35.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pvp5_Proporcion2 is the 44th VALUES entry and INSERT parameter index 43.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precio_Base_Combinado1 is the 52nd VALUES entry, the first after the forty
            ' proportions.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precio_Aux_Combinado1 is the 57th VALUES entry.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precio_Rebajas1 is the 62nd VALUES entry, and the three markdown prices end at 64.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Dto_Rebajas1 is the 65th VALUES entry and keeps the price shape, unlike Dto1 to Dto5
            ' below.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' INSERT Dto1 to Dto5 keep the precision 5, scale 2 shape, matching the Original
            ' parameters that later check them.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Dto5 is the 72nd and last INSERT parameter. The INSERT has no @Original_
            ' parameters, so it holds half as many as the UPDATE.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The UPDATE handles rows in the Modified state. Its parameter list has two halves:
            ' Current values for the new data and Original values for the concurrency check.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The UPDATE uses the same connection reference as the other two commands, so changing
            ' Connection afterwards has to reach this command too.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list writes all 72 columns, including Codigo, Perfil, Tipo and Linea, so a
            ' line can be moved to another key by editing those fields. The WHERE clause repeats
            ' the full comparison against Original values that the DELETE uses. Zero rows affected
            ' means the row was changed or removed elsewhere, and the adapter reports that as
            ' DBConcurrencyException. The SELECT after the CR LF filters on the new @Codigo,
            ' @Linea, @Perfil and @Tipo, not the Original ones. That way a row whose key was just
            ' edited is still found at its new key, and the stored values are copied back into the
            ' DataRow.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PreciosProgramados_Lineas] SET [Codigo] = @Codigo, [Perfil] = @Perfil, [T"& _ 
                "ipo] = @Tipo, [Linea] = @Linea, [Articulo] = @Articulo, [Descripcion] = @Descrip"& _ 
                "cion, [Pvp1] = @Pvp1, [Pvp2] = @Pvp2, [Pvp3] = @Pvp3, [Pvp4] = @Pvp4, [Pvp5] = @"& _ 
                "Pvp5, [Pvp1_Proporcion2] = @Pvp1_Proporcion2, [Pvp1_Proporcion3] = @Pvp1_Proporc"& _ 
                "ion3, [Pvp1_Proporcion4] = @Pvp1_Proporcion4, [Pvp1_Proporcion5] = @Pvp1_Proporci"& _ 
                "on5, [Pvp1_Proporcion6] = @Pvp1_Proporcion6, [Pvp1_Proporcion7] = @Pvp1_Proporcio"& _ 
                "n7, [Pvp1_Proporcion8] = @Pvp1_Proporcion8, [Pvp1_Proporcion9] = @Pvp1_Proporcion"& _ 
                "9, [Pvp2_Proporcion2] = @Pvp2_Proporcion2, [Pvp2_Proporcion3] = @Pvp2_Proporcion"& _ 
                "3, [Pvp2_Proporcion4] = @Pvp2_Proporcion4, [Pvp2_Proporcion5] = @Pvp2_Proporcion"& _ 
                "5, [Pvp2_Proporcion6] = @Pvp2_Proporcion6, [Pvp2_Proporcion7] = @Pvp2_Proporcion"& _ 
                "7, [Pvp2_Proporcion8] = @Pvp2_Proporcion8, [Pvp2_Proporcion9] = @Pvp2_Proporcion"& _ 
                "9, [Pvp3_Proporcion2] = @Pvp3_Proporcion2, [Pvp3_Proporcion3] = @Pvp3_Proporcion"& _ 
                "3, [Pvp3_Proporcion4] = @Pvp3_Proporcion4, [Pvp3_Proporcion5] = @Pvp3_Proporcion"& _ 
                "5, [Pvp3_Proporcion6] = @Pvp3_Proporcion6, [Pvp3_Proporcion7] = @Pvp3_Proporcion"& _ 
                "7, [Pvp3_Proporcion8] = @Pvp3_Proporcion8, [Pvp3_Proporcion9] = @Pvp3_Proporcion"& _ 
                "9, [Pvp4_Proporcion2] = @Pvp4_Proporcion2, [Pvp4_Proporcion3] = @Pvp4_Proporcion"& _ 
                "3, [Pvp4_Proporcion4] = @Pvp4_Proporcion4, [Pvp4_Proporcion5] = @Pvp4_Proporcion"& _ 
                "5, [Pvp4_Proporcion6] = @Pvp4_Proporcion6, [Pvp4_Proporcion7] = @Pvp4_Proporcion"& _ 
                "7, [Pvp4_Proporcion8] = @Pvp4_Proporcion8, [Pvp4_Proporcion9] = @Pvp4_Proporcion"& _ 
                "9, [Pvp5_Proporcion2] = @Pvp5_Proporcion2, [Pvp5_Proporcion3] = @Pvp5_Proporcion"& _ 
                "3, [Pvp5_Proporcion4] = @Pvp5_Proporcion4, [Pvp5_Proporcion5] = @Pvp5_Proporcion"& _ 
                "5, [Pvp5_Proporcion6] = @Pvp5_Proporcion6, [Pvp5_Proporcion7] = @Pvp5_Proporcion"& _ 
                "7, [Pvp5_Proporcion8] = @Pvp5_Proporcion8, [Pvp5_Proporcion9] = @Pvp5_Proporcion"& _ 
                "9, [Precio_Base_Combinado1] = @Precio_Base_Combinado1, [Precio_Base_Combinado2] "& _ 
                "= @Precio_Base_Combinado2, [Precio_Base_Combinado3] = @Precio_Base_Combinado3, [P"& _ 
                "recio_Base_Combinado4] = @Precio_Base_Combinado4, [Precio_Base_Combinado5] = @Pre"& _ 
                "cio_Base_Combinado5, [Precio_Aux_Combinado1] = @Precio_Aux_Combinado1, [Precio_Au"& _ 
                "x_Combinado2] = @Precio_Aux_Combinado2, [Precio_Aux_Combinado3] = @Precio_Aux_Com"& _ 
                "binado3, [Precio_Aux_Combinado4] = @Precio_Aux_Combinado4, [Precio_Aux_Combinado5"& _ 
                "] = @Precio_Aux_Combinado5, [Precio_Rebajas1] = @Precio_Rebajas1, [Precio_Rebajas"& _ 
                "2] = @Precio_Rebajas2, [Precio_Rebajas3] = @Precio_Rebajas3, [Dto_Rebajas1] = @Dt"& _ 
                "o_Rebajas1, [Dto_Rebajas2] = @Dto_Rebajas2, [Dto_Rebajas3] = @Dto_Rebajas3, [Dto1"& _ 
                "] = @Dto1, [Dto2] = @Dto2, [Dto3] = @Dto3, [Dto4] = @Dto4, [Dto5] = @Dto5 WHERE "& _ 
                "(([Codigo] = @Original_Codigo) AND ([Perfil] = @Original_Perfil) AND ([Tipo] = @O"& _ 
                "riginal_Tipo) AND ([Linea] = @Original_Linea) AND ([Articulo] = @Original_Articul"& _ 
                "o) AND ([Descripcion] = @Original_Descripcion) AND ([Pvp1] = @Original_Pvp1) AND "& _ 
                "([Pvp2] = @Original_Pvp2) AND ([Pvp3] = @Original_Pvp3) AND ([Pvp4] = @Original_P"& _ 
                "vp4) AND ([Pvp5] = @Original_Pvp5) AND ([Pvp1_Proporcion2] = @Original_Pvp1_Propo"& _ 
                "rcion2) AND ([Pvp1_Proporcion3] = @Original_Pvp1_Proporcion3) AND ([Pvp1_Proporci"& _ 
                "on4] = @Original_Pvp1_Proporcion4) AND ([Pvp1_Proporcion5] = @Original_Pvp1_Propo"& _ 
                "rcion5) AND ([Pvp1_Proporcion6] = @Original_Pvp1_Proporcion6) AND ([Pvp1_Proporci"& _ 
                "on7] = @Original_Pvp1_Proporcion7) AND ([Pvp1_Proporcion8] = @Original_Pvp1_Propo"& _ 
                "rcion8) AND ([Pvp1_Proporcion9] = @Original_Pvp1_Proporcion9) AND ([Pvp2_Proporci"& _ 
                "on2] = @Original_Pvp2_Proporcion2) AND ([Pvp2_Proporcion3] = @Original_Pvp2_Propo"& _ 
                "rcion3) AND ([Pvp2_Proporcion4] = @Original_Pvp2_Proporcion4) AND ([Pvp2_Proporci"& _ 
                "on5] = @Original_Pvp2_Proporcion5) AND ([Pvp2_Proporcion6] = @Original_Pvp2_Propo"& _ 
                "rcion6) AND ([Pvp2_Proporcion7] = @Original_Pvp2_Proporcion7) AND ([Pvp2_Proporci"& _ 
                "on8] = @Original_Pvp2_Proporcion8) AND ([Pvp2_Proporcion9] = @Original_Pvp2_Propo"& _ 
                "rcion9) AND ([Pvp3_Proporcion2] = @Original_Pvp3_Proporcion2) AND ([Pvp3_Proporci"& _ 
                "on3] = @Original_Pvp3_Proporcion3) AND ([Pvp3_Proporcion4] = @Original_Pvp3_Propo"& _ 
                "rcion4) AND ([Pvp3_Proporcion5] = @Original_Pvp3_Proporcion5) AND ([Pvp3_Proporci"& _ 
                "on6] = @Original_Pvp3_Proporcion6) AND ([Pvp3_Proporcion7] = @Original_Pvp3_Propo"& _ 
                "rcion7) AND ([Pvp3_Proporcion8] = @Original_Pvp3_Proporcion8) AND ([Pvp3_Proporci"& _ 
                "on9] = @Original_Pvp3_Proporcion9) AND ([Pvp4_Proporcion2] = @Original_Pvp4_Propo"& _ 
                "rcion2) AND ([Pvp4_Proporcion3] = @Original_Pvp4_Proporcion3) AND ([Pvp4_Proporci"& _ 
                "on4] = @Original_Pvp4_Proporcion4) AND ([Pvp4_Proporcion5] = @Original_Pvp4_Propo"& _ 
                "rcion5) AND ([Pvp4_Proporcion6] = @Original_Pvp4_Proporcion6) AND ([Pvp4_Proporci"& _ 
                "on7] = @Original_Pvp4_Proporcion7) AND ([Pvp4_Proporcion8] = @Original_Pvp4_Propo"& _ 
                "rcion8) AND ([Pvp4_Proporcion9] = @Original_Pvp4_Proporcion9) AND ([Pvp5_Proporci"& _ 
                "on2] = @Original_Pvp5_Proporcion2) AND ([Pvp5_Proporcion3] = @Original_Pvp5_Propo"& _ 
                "rcion3) AND ([Pvp5_Proporcion4] = @Original_Pvp5_Proporcion4) AND ([Pvp5_Proporci"& _ 
                "on5] = @Original_Pvp5_Proporcion5) AND ([Pvp5_Proporcion6] = @Original_Pvp5_Propo"& _ 
                "rcion6) AND ([Pvp5_Proporcion7] = @Original_Pvp5_Proporcion7) AND ([Pvp5_Proporci"& _ 
                "on8] = @Original_Pvp5_Proporcion8) AND ([Pvp5_Proporcion9] = @Original_Pvp5_Propo"& _ 
                "rcion9) AND ([Precio_Base_Combinado1] = @Original_Precio_Base_Combinado1) AND (["& _ 
                "Precio_Base_Combinado2] = @Original_Precio_Base_Combinado2) AND ([Precio_Base_Co"& _ 
                "mbinado3] = @Original_Precio_Base_Combinado3) AND ([Precio_Base_Combinado4] = @Or"& _ 
                "iginal_Precio_Base_Combinado4) AND ([Precio_Base_Combinado5] = @Original_Precio_"& _ 
                "Base_Combinado5) AND ([Precio_Aux_Combinado1] = @Original_Precio_Aux_Combinado1)"& _ 
                " AND ([Precio_Aux_Combinado2] = @Original_Precio_Aux_Combinado2) AND ([Precio_Aux"& _ 
                "_Combinado3] = @Original_Precio_Aux_Combinado3) AND ([Precio_Aux_Combinado4] = @O"& _ 
                "riginal_Precio_Aux_Combinado4) AND ([Precio_Aux_Combinado5] = @Original_Precio_Au"& _ 
                "x_Combinado5) AND ([Precio_Rebajas1] = @Original_Precio_Rebajas1) AND ([Precio_Re"& _ 
                "bajas2] = @Original_Precio_Rebajas2) AND ([Precio_Rebajas3] = @Original_Precio_Re"& _ 
                "bajas3) AND ([Dto_Rebajas1] = @Original_Dto_Rebajas1) AND ([Dto_Rebajas2] = @Orig"& _ 
                "inal_Dto_Rebajas2) AND ([Dto_Rebajas3] = @Original_Dto_Rebajas3) AND ([Dto1] = @O"& _ 
                "riginal_Dto1) AND ([Dto2] = @Original_Dto2) AND ([Dto3] = @Original_Dto3) AND ([D"& _ 
                "to4] = @Original_Dto4) AND ([Dto5] = @Original_Dto5));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT Codigo, Perfil, Tipo, Linea, Articulo, Descripcion, Pvp1, Pvp2, Pvp3, Pvp4, P"& _ 
                "vp5, Pvp1_Proporcion2, Pvp1_Proporcion3, Pvp1_Proporcion4, Pvp1_Proporcion5, Pvp"& _ 
                "1_Proporcion6, Pvp1_Proporcion7, Pvp1_Proporcion8, Pvp1_Proporcion9, Pvp2_Propor"& _ 
                "cion2, Pvp2_Proporcion3, Pvp2_Proporcion4, Pvp2_Proporcion5, Pvp2_Proporcion6, Pv"& _ 
                "p2_Proporcion7, Pvp2_Proporcion8, Pvp2_Proporcion9, Pvp3_Proporcion2, Pvp3_Propor"& _ 
                "cion3, Pvp3_Proporcion4, Pvp3_Proporcion5, Pvp3_Proporcion6, Pvp3_Proporcion7, Pv"& _ 
                "p3_Proporcion8, Pvp3_Proporcion9, Pvp4_Proporcion2, Pvp4_Proporcion3, Pvp4_Propor"& _ 
                "cion4, Pvp4_Proporcion5, Pvp4_Proporcion6, Pvp4_Proporcion7, Pvp4_Proporcion8, Pv"& _ 
                "p4_Proporcion9, Pvp5_Proporcion2, Pvp5_Proporcion3, Pvp5_Proporcion4, Pvp5_Propor"& _ 
                "cion5, Pvp5_Proporcion6, Pvp5_Proporcion7, Pvp5_Proporcion8, Pvp5_Proporcion9, Pr"& _ 
                "ecio_Base_Combinado1, Precio_Base_Combinado2, Precio_Base_Combinado3, Precio_Bas"& _ 
                "e_Combinado4, Precio_Base_Combinado5, Precio_Aux_Combinado1, Precio_Aux_Combinad"& _ 
                "o2, Precio_Aux_Combinado3, Precio_Aux_Combinado4, Precio_Aux_Combinado5, Precio_R"& _ 
                "ebajas1, Precio_Rebajas2, Precio_Rebajas3, Dto_Rebajas1, Dto_Rebajas2, Dto_Rebaja"& _ 
                "s3, Dto1, Dto2, Dto3, Dto4, Dto5 FROM PreciosProgramados_Lineas WHERE (Codigo = @"& _ 
                "Codigo) AND (Linea = @Linea) AND (Perfil = @Perfil) AND (Tipo = @Tipo)"
            ' The UPDATE batch also shares one parameter set. @Codigo, @Perfil, @Tipo and @Linea
            ' therefore feed both the SET list and the read-back filter, while the @Original_
            ' names feed only the WHERE clause of the UPDATE statement itself.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The first 72 UPDATE parameters carry Current values. They feed both the SET list and
            ' the read-back SELECT, which is why the SELECT finds the row at its edited key.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Worked key move: a row loaded with Perfil 1 and edited to Perfil 2 is found by the
            ' WHERE clause through @Original_Perfil = 1. SET writes 2, and the read-back SELECT
            ' matches @Perfil = 2, so the refreshed values land in the same DataRow.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Worked: changing Tipo from 3 to 4 follows the same path. @Original_Tipo = 3 locates
            ' the stored row, SET writes 4, and the read-back filter uses 4.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Worked: changing Linea from 10 to 20 sets the stored value to 20, and the read-back
            ' finds the row under 20.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Worked: if only Articulo changes, the WHERE clause still requires the old Articulo
            ' through @Original_Articulo, SET writes the new one, and the read-back finds the row
            ' by its four unchanged key values.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The SET value for Descripcion is sized per value, like its Original counterpart in
            ' the WHERE half below.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Worked price edit: Original Pvp1 10.00000, Current 11.50000. The WHERE clause
            ' requires the stored Pvp1 to be 10.00000, SET writes 11.50000, and the read-back
            ' copies 11.50000 into the DataRow.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The SET list rewrites all 72 columns even when only one changed. Pvp2 to Pvp5 are
            ' sent with their Current values, which for unedited columns equal the Original
            ' values, so the stored value stays the same.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The Current half of this collection follows the INSERT's parameter order exactly, so
            ' Pvp1_Proporcion2 is at index 11 here as it is there.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp1_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pvp2_Proporcion2 is Current index 19, the same index it has in the INSERT.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp2_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pvp3_Proporcion2 is Current index 27.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp3_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pvp4_Proporcion2 is Current index 35.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp4_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pvp5_Proporcion2 is Current index 43.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pvp5_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precio_Base_Combinado1 is Current index 51, just after the last proportion at index
            ' 50.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precio_Aux_Combinado1 is Current index 56.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precio_Rebajas1 is Current index 61.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Dto_Rebajas1 is Current index 64 and keeps the precision 14, scale 5 shape in both
            ' halves of this command.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' UPDATE Dto1 to Dto5 use precision 5 and scale 2, as in the INSERT and DELETE. The
            ' Current and Original halves must keep the same shape so an unchanged value compares
            ' exactly equal.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Dto5 is index 71, the last Current parameter; the Original half starts at index 72.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The remaining 72 parameters feed the WHERE clause and read DataRowVersion.Original.
            ' Each source column therefore appears twice in this command, once as @Name with the
            ' Current value and once as @Original_Name with the loaded value. SqlClient binds
            ' parameters by name, so the two blocks can sit in any order as long as every name in
            ' the text has exactly one parameter here. If a value is edited and then set back to
            ' what was loaded, the row still sends its Original values. The WHERE clause matches
            ' as long as nobody else changed the row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Each @Original_X sits exactly 72 places after its @X. @Original_Perfil is at 1 + 72
            ' = 73, and @Original_Pvp1 is at 6 + 72 = 78.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Worked conflict: this session loads Tipo 3 while another session changes the stored
            ' Tipo to 5. @Original_Tipo = 3 then matches nothing, the UPDATE affects zero rows,
            ' and the adapter reports the row as a concurrency failure rather than overwriting the
            ' other edit.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Linea is compared with the stored Linea before any change is written, so a
            ' Linea moved elsewhere in the meantime also yields zero affected rows.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Like the other @Original_ parameters, @Original_Articulo shares its Current twin's
            ' shape of precision 13, scale 0, so an unchanged value compares exactly equal.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Original_Descripcion takes part in the concurrency check, so changing only the
            ' description in another session is enough to make this update affect zero rows.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Worked: this row still holds 10.00000 as its Original Pvp1, but another session has
            ' stored 10.50000. Pvp1 = 10.00000 is false, no row is updated, and the change is not
            ' written.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' For two sessions that loaded the same row and edit it, the first Update to run
            ' succeeds. The second one's @Original_ values no longer match what is stored, so its
            ' Update affects zero rows.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Pvp1_Proporcion2 is at index 11 + 72 = 83.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp1_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp1_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Pvp2_Proporcion2 is at index 19 + 72 = 91.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp2_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp2_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Pvp3_Proporcion2 is at index 27 + 72 = 99.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp3_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp3_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Pvp4_Proporcion2 is at index 35 + 72 = 107.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp4_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp4_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Pvp5_Proporcion2 is at index 43 + 72 = 115.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Pvp5_Proporcion9 is at index 50 + 72 = 122, the last proportion check.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pvp5_Proporcion9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pvp5_Proporcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Precio_Base_Combinado1 is at index 51 + 72 = 123.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Base_Combinado5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Precio_Aux_Combinado1 is at index 56 + 72 = 128.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Aux_Combinado5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Precio_Rebajas1 is at index 61 + 72 = 133.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Rebajas3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Dto_Rebajas1 is at index 64 + 72 = 136.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto_Rebajas3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Original Dto1 to Dto5 are compared at scale 2. A value loaded as 5.00 is sent as
            ' 5.00 and matches the stored column.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Dto2 is compared at scale 2 like its Current twin, so 7.25 loaded from the
            ' table is sent back as 7.25.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Original_Dto5 is at index 71 + 72 = 143, so the UPDATE holds 144 parameters at
            ' indexes 0 to 143.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
