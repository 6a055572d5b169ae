' Declares a DataSet subclass with a nested strongly typed table, DtCapturadoresDataTable, whose
' rows are DtCapturadoresRow. The table keeps one private DataColumn reference for each of 190
' columns, so code can reach a column without a string lookup. These are a single Codigo column
' followed by nine groups of 21 columns that repeat one layout, with suffixes 1 to 9. InitVars
' fills every reference from the table's Columns collection by name, so it must run after those
' columns exist, and again on every copy of the table. Clone shows the order: the base copies the
' schema through CreateInstance, then InitVars rebinds the references to the copy's own columns.
Option Strict Off
Option Explicit On

Partial Public Class DsCapturas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtCapturadoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCapturadoresRow)
        
        ''' <summary>
        ''' Reference to the Codigo column, the only field outside the nine numbered groups. Like
        ''' every field below, it holds whatever InitVars last assigned. After InitVars runs it is
        ''' Nothing if the collection had no column of that exact name, because the
        ''' DataColumnCollection name indexer returns Nothing for an unknown name rather than
        ''' throwing.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First field of group 1. Every group holds 21 column references in the same order:
        ''' Fichero, Posicion, IniA, FinA, IniB, FinB, IniC, FinC, Separadores, Separador, CampoA,
        ''' CampoB, CampoC, Registros, NLineasBloque, LineaA, LineaB, LineaC, Accion, Rapport,
        ''' FicheroRapport. Keeping one more column in step across the layout takes nine fields and
        ''' nine matching lookups in InitVars.
        ''' </summary>
        Private columnFichero1 As Global.System.Data.DataColumn
        
        Private columnPosicion1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The IniA/FinA, IniB/FinB and IniC/FinC fields come in pairs with the same letter, and
        ''' each group repeats the three pairs with its own suffix. A change to one pair's column
        ''' therefore touches up to nine pairs of fields and lookups.
        ''' </summary>
        Private columnIniA1 As Global.System.Data.DataColumn
        
        Private columnFinA1 As Global.System.Data.DataColumn
        
        Private columnIniB1 As Global.System.Data.DataColumn
        
        Private columnFinB1 As Global.System.Data.DataColumn
        
        Private columnIniC1 As Global.System.Data.DataColumn
        
        Private columnFinC1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 1 breaks the suffix pattern here. Separadores and Separador carry no 1, and
        ''' neither do Registros, NLineasBloque and FicheroRapport further down. InitVars looks all
        ''' five up by unsuffixed column names, whereas groups 2 to 9 use names such as Separadores2
        ''' and Separador2.
        ''' </summary>
        Private columnSeparadores As Global.System.Data.DataColumn
        
        Private columnSeparador As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CampoA1, CampoB1 and CampoC1 do carry the suffix, so within group 1 only some fields
        ''' follow the numbered naming. Check each name instead of assuming a pattern.
        ''' </summary>
        Private columnCampoA1 As Global.System.Data.DataColumn
        
        Private columnCampoB1 As Global.System.Data.DataColumn
        
        Private columnCampoC1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Registros and NLineasBloque are the group 1 counterparts of Registros2 to Registros9 and
        ''' NLineasBloque2 to NLineasBloque9. Code that builds a column name by appending a group
        ''' number gets "Registros1" for group 1, which matches no name used in InitVars.
        ''' </summary>
        Private columnRegistros As Global.System.Data.DataColumn
        
        Private columnNLineasBloque As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LineaA1, LineaB1 and LineaC1 return to the suffixed pattern, as do Accion1 and Rapport1
        ''' after them.
        ''' </summary>
        Private columnLineaA1 As Global.System.Data.DataColumn
        
        Private columnLineaB1 As Global.System.Data.DataColumn
        
        Private columnLineaC1 As Global.System.Data.DataColumn
        
        Private columnAccion1 As Global.System.Data.DataColumn
        
        Private columnRapport1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last field of group 1. FicheroRapport has no suffix, while its counterparts in the other
        ''' groups are FicheroRapport2 to FicheroRapport9.
        ''' </summary>
        Private columnFicheroRapport As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 2 starts here. From this group on, every field and every column name carries the
        ''' group number as its suffix, so group 2 runs from Fichero2 to FicheroRapport2 in the same
        ''' 21-column order as group 1.
        ''' </summary>
        Private columnFichero2 As Global.System.Data.DataColumn
        
        Private columnPosicion2 As Global.System.Data.DataColumn
        
        Private columnIniA2 As Global.System.Data.DataColumn
        
        Private columnFinA2 As Global.System.Data.DataColumn
        
        Private columnIniB2 As Global.System.Data.DataColumn
        
        Private columnFinB2 As Global.System.Data.DataColumn
        
        Private columnIniC2 As Global.System.Data.DataColumn
        
        Private columnFinC2 As Global.System.Data.DataColumn
        
        Private columnSeparadores2 As Global.System.Data.DataColumn
        
        Private columnSeparador2 As Global.System.Data.DataColumn
        
        Private columnCampoA2 As Global.System.Data.DataColumn
        
        Private columnCampoB2 As Global.System.Data.DataColumn
        
        Private columnCampoC2 As Global.System.Data.DataColumn
        
        Private columnRegistros2 As Global.System.Data.DataColumn
        
        Private columnNLineasBloque2 As Global.System.Data.DataColumn
        
        Private columnLineaA2 As Global.System.Data.DataColumn
        
        Private columnLineaB2 As Global.System.Data.DataColumn
        
        Private columnLineaC2 As Global.System.Data.DataColumn
        
        Private columnAccion2 As Global.System.Data.DataColumn
        
        Private columnRapport2 As Global.System.Data.DataColumn
        
        Private columnFicheroRapport2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 3 starts here, with the same 21-column order and suffix 3.
        ''' </summary>
        Private columnFichero3 As Global.System.Data.DataColumn
        
        Private columnPosicion3 As Global.System.Data.DataColumn
        
        Private columnIniA3 As Global.System.Data.DataColumn
        
        Private columnFinA3 As Global.System.Data.DataColumn
        
        Private columnIniB3 As Global.System.Data.DataColumn
        
        Private columnFinB3 As Global.System.Data.DataColumn
        
        Private columnIniC3 As Global.System.Data.DataColumn
        
        Private columnFinC3 As Global.System.Data.DataColumn
        
        Private columnSeparadores3 As Global.System.Data.DataColumn
        
        Private columnSeparador3 As Global.System.Data.DataColumn
        
        Private columnCampoA3 As Global.System.Data.DataColumn
        
        Private columnCampoB3 As Global.System.Data.DataColumn
        
        Private columnCampoC3 As Global.System.Data.DataColumn
        
        Private columnRegistros3 As Global.System.Data.DataColumn
        
        Private columnNLineasBloque3 As Global.System.Data.DataColumn
        
        Private columnLineaA3 As Global.System.Data.DataColumn
        
        Private columnLineaB3 As Global.System.Data.DataColumn
        
        Private columnLineaC3 As Global.System.Data.DataColumn
        
        Private columnAccion3 As Global.System.Data.DataColumn
        
        Private columnRapport3 As Global.System.Data.DataColumn
        
        Private columnFicheroRapport3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 4 starts here, with the same 21-column order and suffix 4.
        ''' </summary>
        Private columnFichero4 As Global.System.Data.DataColumn
        
        Private columnPosicion4 As Global.System.Data.DataColumn
        
        Private columnIniA4 As Global.System.Data.DataColumn
        
        Private columnFinA4 As Global.System.Data.DataColumn
        
        Private columnIniB4 As Global.System.Data.DataColumn
        
        Private columnFinB4 As Global.System.Data.DataColumn
        
        Private columnIniC4 As Global.System.Data.DataColumn
        
        Private columnFinC4 As Global.System.Data.DataColumn
        
        Private columnSeparadores4 As Global.System.Data.DataColumn
        
        Private columnSeparador4 As Global.System.Data.DataColumn
        
        Private columnCampoA4 As Global.System.Data.DataColumn
        
        Private columnCampoB4 As Global.System.Data.DataColumn
        
        Private columnCampoC4 As Global.System.Data.DataColumn
        
        Private columnRegistros4 As Global.System.Data.DataColumn
        
        Private columnNLineasBloque4 As Global.System.Data.DataColumn
        
        Private columnLineaA4 As Global.System.Data.DataColumn
        
        Private columnLineaB4 As Global.System.Data.DataColumn
        
        Private columnLineaC4 As Global.System.Data.DataColumn
        
        Private columnAccion4 As Global.System.Data.DataColumn
        
        Private columnRapport4 As Global.System.Data.DataColumn
        
        Private columnFicheroRapport4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 5 starts here, with the same 21-column order and suffix 5.
        ''' </summary>
        Private columnFichero5 As Global.System.Data.DataColumn
        
        Private columnPosicion5 As Global.System.Data.DataColumn
        
        Private columnIniA5 As Global.System.Data.DataColumn
        
        Private columnFinA5 As Global.System.Data.DataColumn
        
        Private columnIniB5 As Global.System.Data.DataColumn
        
        Private columnFinB5 As Global.System.Data.DataColumn
        
        Private columnIniC5 As Global.System.Data.DataColumn
        
        Private columnFinC5 As Global.System.Data.DataColumn
        
        Private columnSeparadores5 As Global.System.Data.DataColumn
        
        Private columnSeparador5 As Global.System.Data.DataColumn
        
        Private columnCampoA5 As Global.System.Data.DataColumn
        
        Private columnCampoB5 As Global.System.Data.DataColumn
        
        Private columnCampoC5 As Global.System.Data.DataColumn
        
        Private columnRegistros5 As Global.System.Data.DataColumn
        
        Private columnNLineasBloque5 As Global.System.Data.DataColumn
        
        Private columnLineaA5 As Global.System.Data.DataColumn
        
        Private columnLineaB5 As Global.System.Data.DataColumn
        
        Private columnLineaC5 As Global.System.Data.DataColumn
        
        Private columnAccion5 As Global.System.Data.DataColumn
        
        Private columnRapport5 As Global.System.Data.DataColumn
        
        Private columnFicheroRapport5 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 6 starts here, with the same 21-column order and suffix 6.
        ''' </summary>
        Private columnFichero6 As Global.System.Data.DataColumn
        
        Private columnPosicion6 As Global.System.Data.DataColumn
        
        Private columnIniA6 As Global.System.Data.DataColumn
        
        Private columnFinA6 As Global.System.Data.DataColumn
        
        Private columnIniB6 As Global.System.Data.DataColumn
        
        Private columnFinB6 As Global.System.Data.DataColumn
        
        Private columnIniC6 As Global.System.Data.DataColumn
        
        Private columnFinC6 As Global.System.Data.DataColumn
        
        Private columnSeparadores6 As Global.System.Data.DataColumn
        
        Private columnSeparador6 As Global.System.Data.DataColumn
        
        Private columnCampoA6 As Global.System.Data.DataColumn
        
        Private columnCampoB6 As Global.System.Data.DataColumn
        
        Private columnCampoC6 As Global.System.Data.DataColumn
        
        Private columnRegistros6 As Global.System.Data.DataColumn
        
        Private columnNLineasBloque6 As Global.System.Data.DataColumn
        
        Private columnLineaA6 As Global.System.Data.DataColumn
        
        Private columnLineaB6 As Global.System.Data.DataColumn
        
        Private columnLineaC6 As Global.System.Data.DataColumn
        
        Private columnAccion6 As Global.System.Data.DataColumn
        
        Private columnRapport6 As Global.System.Data.DataColumn
        
        Private columnFicheroRapport6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 7 starts here, with the same 21-column order and suffix 7.
        ''' </summary>
        Private columnFichero7 As Global.System.Data.DataColumn
        
        Private columnPosicion7 As Global.System.Data.DataColumn
        
        Private columnIniA7 As Global.System.Data.DataColumn
        
        Private columnFinA7 As Global.System.Data.DataColumn
        
        Private columnIniB7 As Global.System.Data.DataColumn
        
        Private columnFinB7 As Global.System.Data.DataColumn
        
        Private columnIniC7 As Global.System.Data.DataColumn
        
        Private columnFinC7 As Global.System.Data.DataColumn
        
        Private columnSeparadores7 As Global.System.Data.DataColumn
        
        Private columnSeparador7 As Global.System.Data.DataColumn
        
        Private columnCampoA7 As Global.System.Data.DataColumn
        
        Private columnCampoB7 As Global.System.Data.DataColumn
        
        Private columnCampoC7 As Global.System.Data.DataColumn
        
        Private columnRegistros7 As Global.System.Data.DataColumn
        
        Private columnNLineasBloque7 As Global.System.Data.DataColumn
        
        Private columnLineaA7 As Global.System.Data.DataColumn
        
        Private columnLineaB7 As Global.System.Data.DataColumn
        
        Private columnLineaC7 As Global.System.Data.DataColumn
        
        Private columnAccion7 As Global.System.Data.DataColumn
        
        Private columnRapport7 As Global.System.Data.DataColumn
        
        Private columnFicheroRapport7 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 8 starts here, with the same 21-column order and suffix 8.
        ''' </summary>
        Private columnFichero8 As Global.System.Data.DataColumn
        
        Private columnPosicion8 As Global.System.Data.DataColumn
        
        Private columnIniA8 As Global.System.Data.DataColumn
        
        Private columnFinA8 As Global.System.Data.DataColumn
        
        Private columnIniB8 As Global.System.Data.DataColumn
        
        Private columnFinB8 As Global.System.Data.DataColumn
        
        Private columnIniC8 As Global.System.Data.DataColumn
        
        Private columnFinC8 As Global.System.Data.DataColumn
        
        Private columnSeparadores8 As Global.System.Data.DataColumn
        
        Private columnSeparador8 As Global.System.Data.DataColumn
        
        Private columnCampoA8 As Global.System.Data.DataColumn
        
        Private columnCampoB8 As Global.System.Data.DataColumn
        
        Private columnCampoC8 As Global.System.Data.DataColumn
        
        Private columnRegistros8 As Global.System.Data.DataColumn
        
        Private columnNLineasBloque8 As Global.System.Data.DataColumn
        
        Private columnLineaA8 As Global.System.Data.DataColumn
        
        Private columnLineaB8 As Global.System.Data.DataColumn
        
        Private columnLineaC8 As Global.System.Data.DataColumn
        
        Private columnAccion8 As Global.System.Data.DataColumn
        
        Private columnRapport8 As Global.System.Data.DataColumn
        
        Private columnFicheroRapport8 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 9, the last group, starts here, with the same 21-column order and suffix 9.
        ''' </summary>
        Private columnFichero9 As Global.System.Data.DataColumn
        
        Private columnPosicion9 As Global.System.Data.DataColumn
        
        Private columnIniA9 As Global.System.Data.DataColumn
        
        Private columnFinA9 As Global.System.Data.DataColumn
        
        Private columnIniB9 As Global.System.Data.DataColumn
        
        Private columnFinB9 As Global.System.Data.DataColumn
        
        Private columnIniC9 As Global.System.Data.DataColumn
        
        Private columnFinC9 As Global.System.Data.DataColumn
        
        Private columnSeparadores9 As Global.System.Data.DataColumn
        
        Private columnSeparador9 As Global.System.Data.DataColumn
        
        Private columnCampoA9 As Global.System.Data.DataColumn
        
        Private columnCampoB9 As Global.System.Data.DataColumn
        
        Private columnCampoC9 As Global.System.Data.DataColumn
        
        Private columnRegistros9 As Global.System.Data.DataColumn
        
        Private columnNLineasBloque9 As Global.System.Data.DataColumn
        
        Private columnLineaA9 As Global.System.Data.DataColumn
        
        Private columnLineaB9 As Global.System.Data.DataColumn
        
        Private columnLineaC9 As Global.System.Data.DataColumn
        
        Private columnAccion9 As Global.System.Data.DataColumn
        
        Private columnRapport9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last of the fields. The total is 1 for Codigo plus 9 groups of 21, so 1 + 189 = 190,
        ''' which matches the 190 assignments in InitVars. A field added here without its own
        ''' assignment there stays unbound.
        ''' </summary>
        Private columnFicheroRapport9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Returns a new table with this table's structure but none of its rows. MyBase.Clone
        ''' copies the schema into a table obtained from CreateInstance, so the result is already a
        ''' DtCapturadoresDataTable. Running InitVars on the copy then makes its column fields point
        ''' at the copy's own DataColumn objects. The DebuggerNonUserCode attribute makes the
        ''' debugger step over this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' This cast succeeds only because CreateInstance below returns the derived type. If
            ' that override returned a plain DataTable, CType would throw InvalidCastException
            ' here.
            Dim cln As DtCapturadoresDataTable = CType(MyBase.Clone,DtCapturadoresDataTable)
            ' Rebinds the copy's 190 fields to the columns the base Clone just placed in the
            ' copy's Columns collection. Without this call those fields keep whatever they held
            ' after construction instead of naming the copy's columns.
            cln.InitVars
            ' The caller receives the value typed as DataTable, per the override's signature, and
            ' must cast it again to use the typed column fields.
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory that the base DataTable calls whenever it needs a fresh table of the same kind,
        ''' as Clone above does through MyBase.Clone. It returns an instance of the derived class,
        ''' so copies keep the typed fields and methods. It only constructs the table; filling in
        ''' the column fields is left to InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The new instance carries no schema of the original; the base Clone copies the
            ' columns into it after this returns.
            Return New DtCapturadoresDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to the column of the same name in MyBase.Columns. It only reads
        ''' the collection and creates or adds nothing, so the columns must be present before it
        ''' runs. Calling it again is harmless, since every field is simply reassigned. Friend
        ''' access makes it callable from anywhere in the assembly, which Clone relies on when it
        ''' calls the method on a different instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each assignment is an independent name lookup, so the order of these lines does not
            ' change the result; they follow the field order for readability only.
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFichero1 = MyBase.Columns("Fichero1")
            Me.columnPosicion1 = MyBase.Columns("Posicion1")
            Me.columnIniA1 = MyBase.Columns("IniA1")
            Me.columnFinA1 = MyBase.Columns("FinA1")
            Me.columnIniB1 = MyBase.Columns("IniB1")
            Me.columnFinB1 = MyBase.Columns("FinB1")
            Me.columnIniC1 = MyBase.Columns("IniC1")
            Me.columnFinC1 = MyBase.Columns("FinC1")
            ' In group 1, Separadores, Separador, Registros, NLineasBloque and FicheroRapport are
            ' looked up without a suffix. If the columns are ever named to the suffixed pattern,
            ' these strings must change with them, or the five fields end up Nothing.
            Me.columnSeparadores = MyBase.Columns("Separadores")
            Me.columnSeparador = MyBase.Columns("Separador")
            Me.columnCampoA1 = MyBase.Columns("CampoA1")
            Me.columnCampoB1 = MyBase.Columns("CampoB1")
            Me.columnCampoC1 = MyBase.Columns("CampoC1")
            ' Registros and NLineasBloque here correspond to Registros2 and NLineasBloque2 in
            ' group 2; their lookup strings differ only by the missing suffix.
            Me.columnRegistros = MyBase.Columns("Registros")
            Me.columnNLineasBloque = MyBase.Columns("NLineasBloque")
            Me.columnLineaA1 = MyBase.Columns("LineaA1")
            Me.columnLineaB1 = MyBase.Columns("LineaB1")
            Me.columnLineaC1 = MyBase.Columns("LineaC1")
            Me.columnAccion1 = MyBase.Columns("Accion1")
            Me.columnRapport1 = MyBase.Columns("Rapport1")
            ' Last lookup of group 1, and the third unsuffixed name in it after
            ' Separadores/Separador and Registros/NLineasBloque.
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
            ' From group 2 on, each block of 21 lookups uses the group number as suffix on every
            ' name. For example, group 2 spans Fichero2 to FicheroRapport2, and the next group
            ' begins with Fichero3 21 lines later.
            Me.columnFichero2 = MyBase.Columns("Fichero2")
            Me.columnPosicion2 = MyBase.Columns("Posicion2")
            Me.columnIniA2 = MyBase.Columns("IniA2")
            Me.columnFinA2 = MyBase.Columns("FinA2")
            Me.columnIniB2 = MyBase.Columns("IniB2")
            Me.columnFinB2 = MyBase.Columns("FinB2")
            Me.columnIniC2 = MyBase.Columns("IniC2")
            Me.columnFinC2 = MyBase.Columns("FinC2")
            Me.columnSeparadores2 = MyBase.Columns("Separadores2")
            Me.columnSeparador2 = MyBase.Columns("Separador2")
            Me.columnCampoA2 = MyBase.Columns("CampoA2")
            Me.columnCampoB2 = MyBase.Columns("CampoB2")
            Me.columnCampoC2 = MyBase.Columns("CampoC2")
            Me.columnRegistros2 = MyBase.Columns("Registros2")
            Me.columnNLineasBloque2 = MyBase.Columns("NLineasBloque2")
            Me.columnLineaA2 = MyBase.Columns("LineaA2")
            Me.columnLineaB2 = MyBase.Columns("LineaB2")
            Me.columnLineaC2 = MyBase.Columns("LineaC2")
            Me.columnAccion2 = MyBase.Columns("Accion2")
            Me.columnRapport2 = MyBase.Columns("Rapport2")
            Me.columnFicheroRapport2 = MyBase.Columns("FicheroRapport2")
            ' Group 3 lookups, Fichero3 to FicheroRapport3.
            Me.columnFichero3 = MyBase.Columns("Fichero3")
            Me.columnPosicion3 = MyBase.Columns("Posicion3")
            Me.columnIniA3 = MyBase.Columns("IniA3")
            Me.columnFinA3 = MyBase.Columns("FinA3")
            Me.columnIniB3 = MyBase.Columns("IniB3")
            Me.columnFinB3 = MyBase.Columns("FinB3")
            Me.columnIniC3 = MyBase.Columns("IniC3")
            Me.columnFinC3 = MyBase.Columns("FinC3")
            Me.columnSeparadores3 = MyBase.Columns("Separadores3")
            Me.columnSeparador3 = MyBase.Columns("Separador3")
            Me.columnCampoA3 = MyBase.Columns("CampoA3")
            Me.columnCampoB3 = MyBase.Columns("CampoB3")
            Me.columnCampoC3 = MyBase.Columns("CampoC3")
            Me.columnRegistros3 = MyBase.Columns("Registros3")
            Me.columnNLineasBloque3 = MyBase.Columns("NLineasBloque3")
            Me.columnLineaA3 = MyBase.Columns("LineaA3")
            Me.columnLineaB3 = MyBase.Columns("LineaB3")
            Me.columnLineaC3 = MyBase.Columns("LineaC3")
            Me.columnAccion3 = MyBase.Columns("Accion3")
            Me.columnRapport3 = MyBase.Columns("Rapport3")
            Me.columnFicheroRapport3 = MyBase.Columns("FicheroRapport3")
            ' Group 4 lookups, Fichero4 to FicheroRapport4.
            Me.columnFichero4 = MyBase.Columns("Fichero4")
            Me.columnPosicion4 = MyBase.Columns("Posicion4")
            Me.columnIniA4 = MyBase.Columns("IniA4")
            Me.columnFinA4 = MyBase.Columns("FinA4")
            Me.columnIniB4 = MyBase.Columns("IniB4")
            Me.columnFinB4 = MyBase.Columns("FinB4")
            Me.columnIniC4 = MyBase.Columns("IniC4")
            Me.columnFinC4 = MyBase.Columns("FinC4")
            Me.columnSeparadores4 = MyBase.Columns("Separadores4")
            Me.columnSeparador4 = MyBase.Columns("Separador4")
            Me.columnCampoA4 = MyBase.Columns("CampoA4")
            Me.columnCampoB4 = MyBase.Columns("CampoB4")
            Me.columnCampoC4 = MyBase.Columns("CampoC4")
            Me.columnRegistros4 = MyBase.Columns("Registros4")
            Me.columnNLineasBloque4 = MyBase.Columns("NLineasBloque4")
            Me.columnLineaA4 = MyBase.Columns("LineaA4")
            Me.columnLineaB4 = MyBase.Columns("LineaB4")
            Me.columnLineaC4 = MyBase.Columns("LineaC4")
            Me.columnAccion4 = MyBase.Columns("Accion4")
            Me.columnRapport4 = MyBase.Columns("Rapport4")
            Me.columnFicheroRapport4 = MyBase.Columns("FicheroRapport4")
            ' Group 5 lookups, Fichero5 to FicheroRapport5.
            Me.columnFichero5 = MyBase.Columns("Fichero5")
            Me.columnPosicion5 = MyBase.Columns("Posicion5")
            Me.columnIniA5 = MyBase.Columns("IniA5")
            Me.columnFinA5 = MyBase.Columns("FinA5")
            Me.columnIniB5 = MyBase.Columns("IniB5")
            Me.columnFinB5 = MyBase.Columns("FinB5")
            Me.columnIniC5 = MyBase.Columns("IniC5")
            Me.columnFinC5 = MyBase.Columns("FinC5")
            Me.columnSeparadores5 = MyBase.Columns("Separadores5")
            Me.columnSeparador5 = MyBase.Columns("Separador5")
            Me.columnCampoA5 = MyBase.Columns("CampoA5")
            Me.columnCampoB5 = MyBase.Columns("CampoB5")
            Me.columnCampoC5 = MyBase.Columns("CampoC5")
            Me.columnRegistros5 = MyBase.Columns("Registros5")
            Me.columnNLineasBloque5 = MyBase.Columns("NLineasBloque5")
            Me.columnLineaA5 = MyBase.Columns("LineaA5")
            Me.columnLineaB5 = MyBase.Columns("LineaB5")
            Me.columnLineaC5 = MyBase.Columns("LineaC5")
            Me.columnAccion5 = MyBase.Columns("Accion5")
            Me.columnRapport5 = MyBase.Columns("Rapport5")
            Me.columnFicheroRapport5 = MyBase.Columns("FicheroRapport5")
            ' Group 6 lookups, Fichero6 to FicheroRapport6.
            Me.columnFichero6 = MyBase.Columns("Fichero6")
            Me.columnPosicion6 = MyBase.Columns("Posicion6")
            Me.columnIniA6 = MyBase.Columns("IniA6")
            Me.columnFinA6 = MyBase.Columns("FinA6")
            Me.columnIniB6 = MyBase.Columns("IniB6")
            Me.columnFinB6 = MyBase.Columns("FinB6")
            Me.columnIniC6 = MyBase.Columns("IniC6")
            Me.columnFinC6 = MyBase.Columns("FinC6")
            Me.columnSeparadores6 = MyBase.Columns("Separadores6")
            Me.columnSeparador6 = MyBase.Columns("Separador6")
            Me.columnCampoA6 = MyBase.Columns("CampoA6")
            Me.columnCampoB6 = MyBase.Columns("CampoB6")
            Me.columnCampoC6 = MyBase.Columns("CampoC6")
            Me.columnRegistros6 = MyBase.Columns("Registros6")
            Me.columnNLineasBloque6 = MyBase.Columns("NLineasBloque6")
            Me.columnLineaA6 = MyBase.Columns("LineaA6")
            Me.columnLineaB6 = MyBase.Columns("LineaB6")
            Me.columnLineaC6 = MyBase.Columns("LineaC6")
            Me.columnAccion6 = MyBase.Columns("Accion6")
            Me.columnRapport6 = MyBase.Columns("Rapport6")
            Me.columnFicheroRapport6 = MyBase.Columns("FicheroRapport6")
            ' Group 7 lookups, Fichero7 to FicheroRapport7.
            Me.columnFichero7 = MyBase.Columns("Fichero7")
            Me.columnPosicion7 = MyBase.Columns("Posicion7")
            Me.columnIniA7 = MyBase.Columns("IniA7")
            Me.columnFinA7 = MyBase.Columns("FinA7")
            Me.columnIniB7 = MyBase.Columns("IniB7")
            Me.columnFinB7 = MyBase.Columns("FinB7")
            Me.columnIniC7 = MyBase.Columns("IniC7")
            Me.columnFinC7 = MyBase.Columns("FinC7")
            Me.columnSeparadores7 = MyBase.Columns("Separadores7")
            Me.columnSeparador7 = MyBase.Columns("Separador7")
            Me.columnCampoA7 = MyBase.Columns("CampoA7")
            Me.columnCampoB7 = MyBase.Columns("CampoB7")
            Me.columnCampoC7 = MyBase.Columns("CampoC7")
            Me.columnRegistros7 = MyBase.Columns("Registros7")
            Me.columnNLineasBloque7 = MyBase.Columns("NLineasBloque7")
            Me.columnLineaA7 = MyBase.Columns("LineaA7")
            Me.columnLineaB7 = MyBase.Columns("LineaB7")
            Me.columnLineaC7 = MyBase.Columns("LineaC7")
            Me.columnAccion7 = MyBase.Columns("Accion7")
            Me.columnRapport7 = MyBase.Columns("Rapport7")
            Me.columnFicheroRapport7 = MyBase.Columns("FicheroRapport7")
            ' Group 8 lookups, Fichero8 to FicheroRapport8.
            Me.columnFichero8 = MyBase.Columns("Fichero8")
            Me.columnPosicion8 = MyBase.Columns("Posicion8")
            Me.columnIniA8 = MyBase.Columns("IniA8")
            Me.columnFinA8 = MyBase.Columns("FinA8")
            Me.columnIniB8 = MyBase.Columns("IniB8")
            Me.columnFinB8 = MyBase.Columns("FinB8")
            Me.columnIniC8 = MyBase.Columns("IniC8")
            Me.columnFinC8 = MyBase.Columns("FinC8")
            Me.columnSeparadores8 = MyBase.Columns("Separadores8")
            Me.columnSeparador8 = MyBase.Columns("Separador8")
            Me.columnCampoA8 = MyBase.Columns("CampoA8")
            Me.columnCampoB8 = MyBase.Columns("CampoB8")
            Me.columnCampoC8 = MyBase.Columns("CampoC8")
            Me.columnRegistros8 = MyBase.Columns("Registros8")
            Me.columnNLineasBloque8 = MyBase.Columns("NLineasBloque8")
            Me.columnLineaA8 = MyBase.Columns("LineaA8")
            Me.columnLineaB8 = MyBase.Columns("LineaB8")
            Me.columnLineaC8 = MyBase.Columns("LineaC8")
            Me.columnAccion8 = MyBase.Columns("Accion8")
            Me.columnRapport8 = MyBase.Columns("Rapport8")
            Me.columnFicheroRapport8 = MyBase.Columns("FicheroRapport8")
            ' Group 9 lookups, Fichero9 to FicheroRapport9, which complete the 190 assignments.
            Me.columnFichero9 = MyBase.Columns("Fichero9")
            Me.columnPosicion9 = MyBase.Columns("Posicion9")
            Me.columnIniA9 = MyBase.Columns("IniA9")
            Me.columnFinA9 = MyBase.Columns("FinA9")
            Me.columnIniB9 = MyBase.Columns("IniB9")
            Me.columnFinB9 = MyBase.Columns("FinB9")
            Me.columnIniC9 = MyBase.Columns("IniC9")
            Me.columnFinC9 = MyBase.Columns("FinC9")
            Me.columnSeparadores9 = MyBase.Columns("Separadores9")
            Me.columnSeparador9 = MyBase.Columns("Separador9")
            Me.columnCampoA9 = MyBase.Columns("CampoA9")
            Me.columnCampoB9 = MyBase.Columns("CampoB9")
            Me.columnCampoC9 = MyBase.Columns("CampoC9")
            Me.columnRegistros9 = MyBase.Columns("Registros9")
            Me.columnNLineasBloque9 = MyBase.Columns("NLineasBloque9")
            Me.columnLineaA9 = MyBase.Columns("LineaA9")
            Me.columnLineaB9 = MyBase.Columns("LineaB9")
            Me.columnLineaC9 = MyBase.Columns("LineaC9")
            Me.columnAccion9 = MyBase.Columns("Accion9")
            Me.columnRapport9 = MyBase.Columns("Rapport9")
            ' Final lookup. A name in this list that matches no column raises no error here; the
            ' field is left Nothing, and the problem surfaces only later as a
            ' NullReferenceException wherever that field is first dereferenced.
            Me.columnFicheroRapport9 = MyBase.Columns("FicheroRapport9")
        End Sub
        
    End Class
    
End Class
