Namespace DsMonitorCocinaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ComandasLineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ComandasLineas"
            tableMapping.ColumnMappings.Add("IdLinea", "IdLinea")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Num_Comanda", "Num_Comanda")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("LineaMenu", "LineaMenu")
            tableMapping.ColumnMappings.Add("NumCambio", "NumCambio")
            tableMapping.ColumnMappings.Add("Nivel", "Nivel")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Pasado", "Pasado")
            tableMapping.ColumnMappings.Add("Anulado", "Anulado")
            tableMapping.ColumnMappings.Add("HoraAlta", "HoraAlta")
            tableMapping.ColumnMappings.Add("MinutosDesdeAltaHastaPasado", "MinutosDesdeAltaHastaPasado")
            tableMapping.ColumnMappings.Add("IdLineaSubstituta", "IdLineaSubstituta")
            tableMapping.ColumnMappings.Add("NumImpresion", "NumImpresion")
            tableMapping.ColumnMappings.Add("EstadoLinea", "EstadoLinea")
            tableMapping.ColumnMappings.Add("Nivel_LineaSustituta", "Nivel_LineaSustituta")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ComandasLineas] WHERE (([IdLinea] = @Original_IdLinea) AND ([Termina"& _ 
                "l] = @Original_Terminal) AND ([Num_Comanda] = @Original_Num_Comanda) AND ([Linea"& _ 
                "] = @Original_Linea) AND ([LineaMenu] = @Original_LineaMenu) AND ([NumCambio] = "& _ 
                "@Original_NumCambio) AND ([Nivel] = @Original_Nivel) AND ([Unidades] = @Original"& _ 
                "_Unidades) AND ([Descripcion] = @Original_Descripcion) AND ([Pasado] = @Original"& _ 
                "_Pasado) AND ([Anulado] = @Original_Anulado) AND ([HoraAlta] = @Original_HoraAlt"& _ 
                "a) AND ([MinutosDesdeAltaHastaPasado] = @Original_MinutosDesdeAltaHastaPasado) A"& _ 
                "ND ([IdLineaSubstituta] = @Original_IdLineaSubstituta) AND ([NumImpresion] = @Or"& _ 
                "iginal_NumImpresion) AND ([EstadoLinea] = @Original_EstadoLinea) AND ([Nivel_Lin"& _ 
                "eaSustituta] = @Original_Nivel_LineaSustituta))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdLinea", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineaMenu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LineaMenu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumCambio", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumCambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraAlta", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraAlta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MinutosDesdeAltaHastaPasado", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinutosDesdeAltaHastaPasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdLineaSubstituta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdLineaSubstituta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumImpresion", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumImpresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstadoLinea", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel_LineaSustituta", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel_LineaSustituta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ComandasLineas] ([IdLinea], [Terminal], [Num_Comanda], [Linea], [Lin"& _ 
                "eaMenu], [NumCambio], [Nivel], [Unidades], [Descripcion], [Pasado], [Anulado], ["& _ 
                "HoraAlta], [MinutosDesdeAltaHastaPasado], [IdLineaSubstituta], [NumImpresion], ["& _ 
                "EstadoLinea], [Nivel_LineaSustituta]) VALUES (@IdLinea, @Terminal, @Num_Comanda,"& _ 
                " @Linea, @LineaMenu, @NumCambio, @Nivel, @Unidades, @Descripcion, @Pasado, @Anul"& _ 
                "ado, @HoraAlta, @MinutosDesdeAltaHastaPasado, @IdLineaSubstituta, @NumImpresion,"& _ 
                " @EstadoLinea, @Nivel_LineaSustituta);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT IdLinea, Termina"& _ 
                "l, Num_Comanda, Linea, LineaMenu, NumCambio, Nivel, Unidades, Descripcion, Pasad"& _ 
                "o, Anulado, HoraAlta, MinutosDesdeAltaHastaPasado, IdLineaSubstituta, NumImpresi"& _ 
                "on, EstadoLinea, Nivel_LineaSustituta FROM ComandasLineas WHERE (IdLinea = @IdLi"& _ 
                "nea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdLinea", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineaMenu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LineaMenu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumCambio", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumCambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraAlta", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraAlta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinutosDesdeAltaHastaPasado", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinutosDesdeAltaHastaPasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdLineaSubstituta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdLineaSubstituta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumImpresion", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumImpresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstadoLinea", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel_LineaSustituta", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel_LineaSustituta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ComandasLineas] SET [IdLinea] = @IdLinea, [Terminal] = @Terminal, [Num_Co"& _ 
                "manda] = @Num_Comanda, [Linea] = @Linea, [LineaMenu] = @LineaMenu, [NumCambio] ="& _ 
                " @NumCambio, [Nivel] = @Nivel, [Unidades] = @Unidades, [Descripcion] = @Descripci"& _ 
                "on, [Pasado] = @Pasado, [Anulado] = @Anulado, [HoraAlta] = @HoraAlta, [MinutosDe"& _ 
                "sdeAltaHastaPasado] = @MinutosDesdeAltaHastaPasado, [IdLineaSubstituta] = @IdLin"& _ 
                "eaSubstituta, [NumImpresion] = @NumImpresion, [EstadoLinea] = @EstadoLinea, [Niv"& _ 
                "el_LineaSustituta] = @Nivel_LineaSustituta WHERE (([IdLinea] = @Original_IdLinea"& _ 
                ") AND ([Terminal] = @Original_Terminal) AND ([Num_Comanda] = @Original_Num_Coman"& _ 
                "da) AND ([Linea] = @Original_Linea) AND ([LineaMenu] = @Original_LineaMenu) AND "& _ 
                "([NumCambio] = @Original_NumCambio) AND ([Nivel] = @Original_Nivel) AND ([Unidad"& _ 
                "es] = @Original_Unidades) AND ([Descripcion] = @Original_Descripcion) AND ([Pasa"& _ 
                "do] = @Original_Pasado) AND ([Anulado] = @Original_Anulado) AND ([HoraAlta] = @O"& _ 
                "riginal_HoraAlta) AND ([MinutosDesdeAltaHastaPasado] = @Original_MinutosDesdeAlt"& _ 
                "aHastaPasado) AND ([IdLineaSubstituta] = @Original_IdLineaSubstituta) AND ([NumI"& _ 
                "mpresion] = @Original_NumImpresion) AND ([EstadoLinea] = @Original_EstadoLinea) A"& _ 
                "ND ([Nivel_LineaSustituta] = @Original_Nivel_LineaSustituta));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT IdLinea, Terminal, Num_Comanda, Linea, LineaMenu, NumCambio, Nivel, Unidades,"& _ 
                " Descripcion, Pasado, Anulado, HoraAlta, MinutosDesdeAltaHastaPasado, IdLineaSub"& _ 
                "stituta, NumImpresion, EstadoLinea, Nivel_LineaSustituta FROM ComandasLineas WHE"& _ 
                "RE (IdLinea = @IdLinea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdLinea", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineaMenu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LineaMenu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumCambio", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumCambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraAlta", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraAlta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinutosDesdeAltaHastaPasado", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinutosDesdeAltaHastaPasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdLineaSubstituta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdLineaSubstituta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumImpresion", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumImpresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstadoLinea", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel_LineaSustituta", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel_LineaSustituta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdLinea", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineaMenu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LineaMenu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumCambio", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumCambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraAlta", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraAlta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MinutosDesdeAltaHastaPasado", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinutosDesdeAltaHastaPasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdLineaSubstituta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdLineaSubstituta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumImpresion", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumImpresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstadoLinea", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel_LineaSustituta", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel_LineaSustituta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatosCocina.My.MySettings.Default.CocinaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        IdLinea, Terminal, Num_Comanda, Linea, LineaMenu, NumCambio, Nive"& _ 
                "l, Unidades, Descripcion, Pasado, Anulado, HoraAlta, MinutosDesdeAltaHastaPasado"& _ 
                ", IdLineaSubstituta, NumImpresion, EstadoLinea, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Nivel_LineaSustituta"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ComandasL"& _ 
                "ineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsMonitorCocina.ComandasLineasDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsMonitorCocina.ComandasLineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsMonitorCocina.ComandasLineasDataTable = New DsMonitorCocina.ComandasLineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsMonitorCocina.ComandasLineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsMonitorCocina) As Integer
            Return Me.Adapter.Update(dataSet, "ComandasLineas")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_IdLinea As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Num_Comanda As Decimal, ByVal Original_Linea As Decimal, ByVal Original_LineaMenu As Decimal, ByVal Original_NumCambio As Integer, ByVal Original_Nivel As Byte, ByVal Original_Unidades As Decimal, ByVal Original_Descripcion As String, ByVal Original_Pasado As Boolean, ByVal Original_Anulado As Boolean, ByVal Original_HoraAlta As Date, ByVal Original_MinutosDesdeAltaHastaPasado As Short, ByVal Original_IdLineaSubstituta As Integer, ByVal Original_NumImpresion As Short, ByVal Original_EstadoLinea As Short, ByVal Original_Nivel_LineaSustituta As Byte) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IdLinea,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_LineaMenu,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_NumCambio,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Nivel,Byte)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Unidades,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Pasado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Anulado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_HoraAlta,Date)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_MinutosDesdeAltaHastaPasado,Short)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_IdLineaSubstituta,Integer)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_NumImpresion,Short)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_EstadoLinea,Short)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Nivel_LineaSustituta,Byte)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal IdLinea As Integer, ByVal Terminal As Decimal, ByVal Num_Comanda As Decimal, ByVal Linea As Decimal, ByVal LineaMenu As Decimal, ByVal NumCambio As Integer, ByVal Nivel As Byte, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Pasado As Boolean, ByVal Anulado As Boolean, ByVal HoraAlta As Date, ByVal MinutosDesdeAltaHastaPasado As Short, ByVal IdLineaSubstituta As Integer, ByVal NumImpresion As Short, ByVal EstadoLinea As Short, ByVal Nivel_LineaSustituta As Byte) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(IdLinea,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(LineaMenu,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(NumCambio,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Nivel,Byte)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Unidades,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Pasado,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Anulado,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(HoraAlta,Date)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(MinutosDesdeAltaHastaPasado,Short)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(IdLineaSubstituta,Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(NumImpresion,Short)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(EstadoLinea,Short)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Nivel_LineaSustituta,Byte)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal IdLinea As Integer, ByVal Terminal As Decimal, ByVal Num_Comanda As Decimal, ByVal Linea As Decimal, ByVal LineaMenu As Decimal, ByVal NumCambio As Integer, ByVal Nivel As Byte, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Pasado As Boolean, ByVal Anulado As Boolean, ByVal HoraAlta As Date, ByVal MinutosDesdeAltaHastaPasado As Short, ByVal IdLineaSubstituta As Integer, ByVal NumImpresion As Short, ByVal EstadoLinea As Short, ByVal Nivel_LineaSustituta As Byte, ByVal Original_IdLinea As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Num_Comanda As Decimal, ByVal Original_Linea As Decimal, ByVal Original_LineaMenu As Decimal, ByVal Original_NumCambio As Integer, ByVal Original_Nivel As Byte, ByVal Original_Unidades As Decimal, ByVal Original_Descripcion As String, ByVal Original_Pasado As Boolean, ByVal Original_Anulado As Boolean, ByVal Original_HoraAlta As Date, ByVal Original_MinutosDesdeAltaHastaPasado As Short, ByVal Original_IdLineaSubstituta As Integer, ByVal Original_NumImpresion As Short, ByVal Original_EstadoLinea As Short, ByVal Original_Nivel_LineaSustituta As Byte) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IdLinea,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LineaMenu,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NumCambio,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Nivel,Byte)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Unidades,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Pasado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Anulado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(HoraAlta,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MinutosDesdeAltaHastaPasado,Short)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IdLineaSubstituta,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(NumImpresion,Short)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(EstadoLinea,Short)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Nivel_LineaSustituta,Byte)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_IdLinea,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Num_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_LineaMenu,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_NumCambio,Integer)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Nivel,Byte)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Unidades,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Pasado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Anulado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_HoraAlta,Date)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_MinutosDesdeAltaHastaPasado,Short)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_IdLineaSubstituta,Integer)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_NumImpresion,Short)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_EstadoLinea,Short)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Nivel_LineaSustituta,Byte)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Num_Comanda As Decimal, ByVal Linea As Decimal, ByVal LineaMenu As Decimal, ByVal NumCambio As Integer, ByVal Nivel As Byte, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Pasado As Boolean, ByVal Anulado As Boolean, ByVal HoraAlta As Date, ByVal MinutosDesdeAltaHastaPasado As Short, ByVal IdLineaSubstituta As Integer, ByVal NumImpresion As Short, ByVal EstadoLinea As Short, ByVal Nivel_LineaSustituta As Byte, ByVal Original_IdLinea As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Num_Comanda As Decimal, ByVal Original_Linea As Decimal, ByVal Original_LineaMenu As Decimal, ByVal Original_NumCambio As Integer, ByVal Original_Nivel As Byte, ByVal Original_Unidades As Decimal, ByVal Original_Descripcion As String, ByVal Original_Pasado As Boolean, ByVal Original_Anulado As Boolean, ByVal Original_HoraAlta As Date, ByVal Original_MinutosDesdeAltaHastaPasado As Short, ByVal Original_IdLineaSubstituta As Integer, ByVal Original_NumImpresion As Short, ByVal Original_EstadoLinea As Short, ByVal Original_Nivel_LineaSustituta As Byte) As Integer
            Return Me.Update(Original_IdLinea, Terminal, Num_Comanda, Linea, LineaMenu, NumCambio, Nivel, Unidades, Descripcion, Pasado, Anulado, HoraAlta, MinutosDesdeAltaHastaPasado, IdLineaSubstituta, NumImpresion, EstadoLinea, Nivel_LineaSustituta, Original_IdLinea, Original_Terminal, Original_Num_Comanda, Original_Linea, Original_LineaMenu, Original_NumCambio, Original_Nivel, Original_Unidades, Original_Descripcion, Original_Pasado, Original_Anulado, Original_HoraAlta, Original_MinutosDesdeAltaHastaPasado, Original_IdLineaSubstituta, Original_NumImpresion, Original_EstadoLinea, Original_Nivel_LineaSustituta)
        End Function
    End Class
    
End Namespace
