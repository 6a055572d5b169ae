Namespace DsConfigBalanzasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_BalanzasTableAdapter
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
            tableMapping.DataSetTable = "Config_Balanzas"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Num_Balanza", "Num_Balanza")
            tableMapping.ColumnMappings.Add("Num_Puerto", "Num_Puerto")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Activacion", "Digito_Inicial_Activacion")
            tableMapping.ColumnMappings.Add("Digito_Final_Activacion", "Digito_Final_Activacion")
            tableMapping.ColumnMappings.Add("Cadena_Activacion", "Cadena_Activacion")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Unidades", "Digito_Inicial_Unidades")
            tableMapping.ColumnMappings.Add("Digito_Final_Unidades", "Digito_Final_Unidades")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Articulo", "Digito_Inicial_Articulo")
            tableMapping.ColumnMappings.Add("Digito_Final_Articulos", "Digito_Final_Articulos")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Importe", "Digito_Inicial_Importe")
            tableMapping.ColumnMappings.Add("Digito_Final_Importe", "Digito_Final_Importe")
            tableMapping.ColumnMappings.Add("Gramos_kilos", "Gramos_kilos")
            tableMapping.ColumnMappings.Add("PFN_Tipo", "PFN_Tipo")
            tableMapping.ColumnMappings.Add("PFN_Identificador", "PFN_Identificador")
            tableMapping.ColumnMappings.Add("Fichero_Tipo_Balanza", "Fichero_Tipo_Balanza")
            tableMapping.ColumnMappings.Add("Fichero_Ruta", "Fichero_Ruta")
            tableMapping.ColumnMappings.Add("Fichero_PLU_Comentario", "Fichero_PLU_Comentario")
            tableMapping.ColumnMappings.Add("Fichero_PLU_Generico", "Fichero_PLU_Generico")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Activacion2", "Digito_Inicial_Activacion2")
            tableMapping.ColumnMappings.Add("Digito_Final_Activacion2", "Digito_Final_Activacion2")
            tableMapping.ColumnMappings.Add("Cadena_Activacion2", "Cadena_Activacion2")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Unidades2", "Digito_Inicial_Unidades2")
            tableMapping.ColumnMappings.Add("Digito_Final_Unidades2", "Digito_Final_Unidades2")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Articulo2", "Digito_Inicial_Articulo2")
            tableMapping.ColumnMappings.Add("Digito_Final_Articulo2", "Digito_Final_Articulo2")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Importe2", "Digito_Inicial_Importe2")
            tableMapping.ColumnMappings.Add("Digito_Final_Importe2", "Digito_Final_Importe2")
            tableMapping.ColumnMappings.Add("Gramos_kilos2", "Gramos_kilos2")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Activacion3", "Digito_Inicial_Activacion3")
            tableMapping.ColumnMappings.Add("Digito_Final_Activacion3", "Digito_Final_Activacion3")
            tableMapping.ColumnMappings.Add("Cadena_Activacion3", "Cadena_Activacion3")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Unidades3", "Digito_Inicial_Unidades3")
            tableMapping.ColumnMappings.Add("Digito_Final_Unidades3", "Digito_Final_Unidades3")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Articulo3", "Digito_Inicial_Articulo3")
            tableMapping.ColumnMappings.Add("Digito_Final_Articulo3", "Digito_Final_Articulo3")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Importe3", "Digito_Inicial_Importe3")
            tableMapping.ColumnMappings.Add("Digito_Final_Importe3", "Digito_Final_Importe3")
            tableMapping.ColumnMappings.Add("Gramos_kilos3", "Gramos_kilos3")
            tableMapping.ColumnMappings.Add("Puerto_Epelsa", "Puerto_Epelsa")
            tableMapping.ColumnMappings.Add("Tipo_Balanza_Enlazada", "Tipo_Balanza_Enlazada")
            tableMapping.ColumnMappings.Add("Fichero_BorrarDespuesdeLeer_Receptor", "Fichero_BorrarDespuesdeLeer_Receptor")
            tableMapping.ColumnMappings.Add("Fichero_CadenaActivacion_Emisor", "Fichero_CadenaActivacion_Emisor")
            tableMapping.ColumnMappings.Add("Fichero_CadenaActivacion_Receptor", "Fichero_CadenaActivacion_Receptor")
            tableMapping.ColumnMappings.Add("Fichero_Tipo_Balanza_Emisor", "Fichero_Tipo_Balanza_Emisor")
            tableMapping.ColumnMappings.Add("Fichero_Ruta_Emisor", "Fichero_Ruta_Emisor")
            tableMapping.ColumnMappings.Add("AvisarPeso1kg", "AvisarPeso1kg")
            tableMapping.ColumnMappings.Add("Digitos_Plu_FicheroDibal", "Digitos_Plu_FicheroDibal")
            tableMapping.ColumnMappings.Add("Ruta_Ipesa", "Ruta_Ipesa")
            tableMapping.ColumnMappings.Add("Tiempo_Espera_Display", "Tiempo_Espera_Display")
            tableMapping.ColumnMappings.Add("Homolog_TipoBalanza", "Homolog_TipoBalanza")
            tableMapping.ColumnMappings.Add("Homolog_COM_Numero", "Homolog_COM_Numero")
            tableMapping.ColumnMappings.Add("Homolog_COM_Velocidad", "Homolog_COM_Velocidad")
            tableMapping.ColumnMappings.Add("Homolog_Ext_PesoMax1", "Homolog_Ext_PesoMax1")
            tableMapping.ColumnMappings.Add("Homolog_Ext_PesoMax2", "Homolog_Ext_PesoMax2")
            tableMapping.ColumnMappings.Add("Homolog_Ext_PesoMin", "Homolog_Ext_PesoMin")
            tableMapping.ColumnMappings.Add("Homolog_Ext_Escalon1", "Homolog_Ext_Escalon1")
            tableMapping.ColumnMappings.Add("Homolog_Ext_Escalon2", "Homolog_Ext_Escalon2")
            tableMapping.ColumnMappings.Add("Homolog_Ext_Tara", "Homolog_Ext_Tara")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_Balanzas] WHERE (([Terminal] = @Original_Terminal) AND ([Num_"& _ 
                "Balanza] = @Original_Num_Balanza) AND ([Num_Puerto] = @Original_Num_Puerto) AND "& _ 
                "([Digito_Inicial_Activacion] = @Original_Digito_Inicial_Activacion) AND ([Digito"& _ 
                "_Final_Activacion] = @Original_Digito_Final_Activacion) AND ([Cadena_Activacion]"& _ 
                " = @Original_Cadena_Activacion) AND ([Digito_Inicial_Unidades] = @Original_Digito"& _ 
                "_Inicial_Unidades) AND ([Digito_Final_Unidades] = @Original_Digito_Final_Unidade"& _ 
                "s) AND ([Digito_Inicial_Articulo] = @Original_Digito_Inicial_Articulo) AND ([Dig"& _ 
                "ito_Final_Articulos] = @Original_Digito_Final_Articulos) AND ([Digito_Inicial_Im"& _ 
                "porte] = @Original_Digito_Inicial_Importe) AND ([Digito_Final_Importe] = @Origin"& _ 
                "al_Digito_Final_Importe) AND ([Gramos_kilos] = @Original_Gramos_kilos) AND ([PFN"& _ 
                "_Tipo] = @Original_PFN_Tipo) AND ([PFN_Identificador] = @Original_PFN_Identificad"& _ 
                "or) AND ([Fichero_Tipo_Balanza] = @Original_Fichero_Tipo_Balanza) AND ([Fichero_"& _ 
                "Ruta] = @Original_Fichero_Ruta) AND ([Fichero_PLU_Comentario] = @Original_Fichero"& _ 
                "_PLU_Comentario) AND ([Fichero_PLU_Generico] = @Original_Fichero_PLU_Generico) A"& _ 
                "ND ([Digito_Inicial_Activacion2] = @Original_Digito_Inicial_Activacion2) AND ([D"& _ 
                "igito_Final_Activacion2] = @Original_Digito_Final_Activacion2) AND ([Cadena_Acti"& _ 
                "vacion2] = @Original_Cadena_Activacion2) AND ([Digito_Inicial_Unidades2] = @Orig"& _ 
                "inal_Digito_Inicial_Unidades2) AND ([Digito_Final_Unidades2] = @Original_Digito_"& _ 
                "Final_Unidades2) AND ([Digito_Inicial_Articulo2] = @Original_Digito_Inicial_Artic"& _ 
                "ulo2) AND ([Digito_Final_Articulo2] = @Original_Digito_Final_Articulo2) AND ([Di"& _ 
                "gito_Inicial_Importe2] = @Original_Digito_Inicial_Importe2) AND ([Digito_Final_I"& _ 
                "mporte2] = @Original_Digito_Final_Importe2) AND ([Gramos_kilos2] = @Original_Gra"& _ 
                "mos_kilos2) AND ([Digito_Inicial_Activacion3] = @Original_Digito_Inicial_Activac"& _ 
                "ion3) AND ([Digito_Final_Activacion3] = @Original_Digito_Final_Activacion3) AND "& _ 
                "([Cadena_Activacion3] = @Original_Cadena_Activacion3) AND ([Digito_Inicial_Unidad"& _ 
                "es3] = @Original_Digito_Inicial_Unidades3) AND ([Digito_Final_Unidades3] = @Origi"& _ 
                "nal_Digito_Final_Unidades3) AND ([Digito_Inicial_Articulo3] = @Original_Digito_In"& _ 
                "icial_Articulo3) AND ([Digito_Final_Articulo3] = @Original_Digito_Final_Articulo"& _ 
                "3) AND ([Digito_Inicial_Importe3] = @Original_Digito_Inicial_Importe3) AND ([Dig"& _ 
                "ito_Final_Importe3] = @Original_Digito_Final_Importe3) AND ([Gramos_kilos3] = @Or"& _ 
                "iginal_Gramos_kilos3) AND ([Puerto_Epelsa] = @Original_Puerto_Epelsa) AND ([Tipo"& _ 
                "_Balanza_Enlazada] = @Original_Tipo_Balanza_Enlazada) AND ([Fichero_BorrarDespues"& _ 
                "deLeer_Receptor] = @Original_Fichero_BorrarDespuesdeLeer_Receptor) AND ([Fichero_"& _ 
                "CadenaActivacion_Emisor] = @Original_Fichero_CadenaActivacion_Emisor) AND ([Fiche"& _ 
                "ro_CadenaActivacion_Receptor] = @Original_Fichero_CadenaActivacion_Receptor) AND "& _ 
                "([Fichero_Tipo_Balanza_Emisor] = @Original_Fichero_Tipo_Balanza_Emisor) AND ([Fic"& _ 
                "hero_Ruta_Emisor] = @Original_Fichero_Ruta_Emisor) AND ([AvisarPeso1kg] = @Origin"& _ 
                "al_AvisarPeso1kg) AND ([Digitos_Plu_FicheroDibal] = @Original_Digitos_Plu_Fichero"& _ 
                "Dibal) AND ([Ruta_Ipesa] = @Original_Ruta_Ipesa) AND ([Tiempo_Espera_Display] = @"& _ 
                "Original_Tiempo_Espera_Display) AND ([Homolog_TipoBalanza] = @Original_Homolog_Ti"& _ 
                "poBalanza) AND ([Homolog_COM_Numero] = @Original_Homolog_COM_Numero) AND ([Homol"& _ 
                "og_COM_Velocidad] = @Original_Homolog_COM_Velocidad) AND ([Homolog_Ext_PesoMax1]"& _ 
                " = @Original_Homolog_Ext_PesoMax1) AND ([Homolog_Ext_PesoMax2] = @Original_Homolo"& _ 
                "g_Ext_PesoMax2) AND ([Homolog_Ext_PesoMin] = @Original_Homolog_Ext_PesoMin) AND ("& _ 
                "[Homolog_Ext_Escalon1] = @Original_Homolog_Ext_Escalon1) AND ([Homolog_Ext_Escalo"& _ 
                "n2] = @Original_Homolog_Ext_Escalon2) AND ([Homolog_Ext_Tara] = @Original_Homolog"& _ 
                "_Ext_Tara))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Balanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Balanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gramos_kilos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Tipo_Balanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Tipo_Balanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_PLU_Comentario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Fichero_PLU_Comentario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_PLU_Generico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Fichero_PLU_Generico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gramos_kilos2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gramos_kilos3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Epelsa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puerto_Epelsa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Balanza_Enlazada", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Balanza_Enlazada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_BorrarDespuesdeLeer_Receptor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_BorrarDespuesdeLeer_Receptor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_CadenaActivacion_Emisor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Fichero_CadenaActivacion_Emisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_CadenaActivacion_Receptor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Fichero_CadenaActivacion_Receptor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Tipo_Balanza_Emisor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Tipo_Balanza_Emisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Ruta_Emisor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Ruta_Emisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarPeso1kg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPeso1kg", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digitos_Plu_FicheroDibal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digitos_Plu_FicheroDibal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Ipesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Ipesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Espera_Display", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Espera_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_TipoBalanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_TipoBalanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_COM_Numero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_COM_Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_COM_Velocidad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_COM_Velocidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_PesoMax1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMax1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_PesoMax2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMax2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_PesoMin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_Escalon1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Escalon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_Escalon2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Escalon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_Tara", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Tara", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_Balanzas] ([Terminal], [Num_Balanza], [Num_Puerto], [Digito_In"& _ 
                "icial_Activacion], [Digito_Final_Activacion], [Cadena_Activacion], [Digito_Inici"& _ 
                "al_Unidades], [Digito_Final_Unidades], [Digito_Inicial_Articulo], [Digito_Final_"& _ 
                "Articulos], [Digito_Inicial_Importe], [Digito_Final_Importe], [Gramos_kilos], [P"& _ 
                "FN_Tipo], [PFN_Identificador], [Fichero_Tipo_Balanza], [Fichero_Ruta], [Fichero_P"& _ 
                "LU_Comentario], [Fichero_PLU_Generico], [Digito_Inicial_Activacion2], [Digito_Fin"& _ 
                "al_Activacion2], [Cadena_Activacion2], [Digito_Inicial_Unidades2], [Digito_Final_"& _ 
                "Unidades2], [Digito_Inicial_Articulo2], [Digito_Final_Articulo2], [Digito_Inicial"& _ 
                "_Importe2], [Digito_Final_Importe2], [Gramos_kilos2], [Digito_Inicial_Activacion3"& _ 
                "], [Digito_Final_Activacion3], [Cadena_Activacion3], [Digito_Inicial_Unidades3], "& _ 
                "[Digito_Final_Unidades3], [Digito_Inicial_Articulo3], [Digito_Final_Articulo3], ["& _ 
                "Digito_Inicial_Importe3], [Digito_Final_Importe3], [Gramos_kilos3], [Puerto_Epels"& _ 
                "a], [Tipo_Balanza_Enlazada], [Fichero_BorrarDespuesdeLeer_Receptor], [Fichero_Cad"& _ 
                "enaActivacion_Emisor], [Fichero_CadenaActivacion_Receptor], [Fichero_Tipo_Balanza"& _ 
                "_Emisor], [Fichero_Ruta_Emisor], [AvisarPeso1kg], [Digitos_Plu_FicheroDibal], [Ru"& _ 
                "ta_Ipesa], [Tiempo_Espera_Display], [Homolog_TipoBalanza], [Homolog_COM_Numero], "& _ 
                "[Homolog_COM_Velocidad], [Homolog_Ext_PesoMax1], [Homolog_Ext_PesoMax2], [Homolog"& _ 
                "_Ext_PesoMin], [Homolog_Ext_Escalon1], [Homolog_Ext_Escalon2], [Homolog_Ext_Tara"& _ 
                "]) VALUES (@Terminal, @Num_Balanza, @Num_Puerto, @Digito_Inicial_Activacion, @Dig"& _ 
                "ito_Final_Activacion, @Cadena_Activacion, @Digito_Inicial_Unidades, @Digito_Final"& _ 
                "_Unidades, @Digito_Inicial_Articulo, @Digito_Final_Articulos, @Digito_Inicial_Imp"& _ 
                "orte, @Digito_Final_Importe, @Gramos_kilos, @PFN_Tipo, @PFN_Identificador, @Ficher"& _ 
                "o_Tipo_Balanza, @Fichero_Ruta, @Fichero_PLU_Comentario, @Fichero_PLU_Generico, @D"& _ 
                "igito_Inicial_Activacion2, @Digito_Final_Activacion2, @Cadena_Activacion2, @Digit"& _ 
                "o_Inicial_Unidades2, @Digito_Final_Unidades2, @Digito_Inicial_Articulo2, @Digito_"& _ 
                "Final_Articulo2, @Digito_Inicial_Importe2, @Digito_Final_Importe2, @Gramos_kilos2"& _ 
                ", @Digito_Inicial_Activacion3, @Digito_Final_Activacion3, @Cadena_Activacion3, @D"& _ 
                "igito_Inicial_Unidades3, @Digito_Final_Unidades3, @Digito_Inicial_Articulo3, @Dig"& _ 
                "ito_Final_Articulo3, @Digito_Inicial_Importe3, @Digito_Final_Importe3, @Gramos_ki"& _ 
                "los3, @Puerto_Epelsa, @Tipo_Balanza_Enlazada, @Fichero_BorrarDespuesdeLeer_Recept"& _ 
                "or, @Fichero_CadenaActivacion_Emisor, @Fichero_CadenaActivacion_Receptor, @Ficher"& _ 
                "o_Tipo_Balanza_Emisor, @Fichero_Ruta_Emisor, @AvisarPeso1kg, @Digitos_Plu_Fichero"& _ 
                "Dibal, @Ruta_Ipesa, @Tiempo_Espera_Display, @Homolog_TipoBalanza, @Homolog_COM_Nu"& _ 
                "mero, @Homolog_COM_Velocidad, @Homolog_Ext_PesoMax1, @Homolog_Ext_PesoMax2, @Homo"& _ 
                "log_Ext_PesoMin, @Homolog_Ext_Escalon1, @Homolog_Ext_Escalon2, @Homolog_Ext_Tara)"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Num_Balanza, Num_Puerto, Digito_In"& _ 
                "icial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unid"& _ 
                "ades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Dig"& _ 
                "ito_Inicial_Importe, Digito_Final_Importe, Gramos_kilos, PFN_Tipo, PFN_Identifica"& _ 
                "dor, Fichero_Tipo_Balanza, Fichero_Ruta, Fichero_PLU_Comentario, Fichero_PLU_Gene"& _ 
                "rico, Digito_Inicial_Activacion2, Digito_Final_Activacion2, Cadena_Activacion2, D"& _ 
                "igito_Inicial_Unidades2, Digito_Final_Unidades2, Digito_Inicial_Articulo2, Digito"& _ 
                "_Final_Articulo2, Digito_Inicial_Importe2, Digito_Final_Importe2, Gramos_kilos2, D"& _ 
                "igito_Inicial_Activacion3, Digito_Final_Activacion3, Cadena_Activacion3, Digito_In"& _ 
                "icial_Unidades3, Digito_Final_Unidades3, Digito_Inicial_Articulo3, Digito_Final_A"& _ 
                "rticulo3, Digito_Inicial_Importe3, Digito_Final_Importe3, Gramos_kilos3, Puerto_E"& _ 
                "pelsa, Tipo_Balanza_Enlazada, Fichero_BorrarDespuesdeLeer_Receptor, Fichero_Cadena"& _ 
                "Activacion_Emisor, Fichero_CadenaActivacion_Receptor, Fichero_Tipo_Balanza_Emisor,"& _ 
                " Fichero_Ruta_Emisor, AvisarPeso1kg, Digitos_Plu_FicheroDibal, Ruta_Ipesa, Tiempo"& _ 
                "_Espera_Display, Homolog_TipoBalanza, Homolog_COM_Numero, Homolog_COM_Velocidad, H"& _ 
                "omolog_Ext_PesoMax1, Homolog_Ext_PesoMax2, Homolog_Ext_PesoMin, Homolog_Ext_Escal"& _ 
                "on1, Homolog_Ext_Escalon2, Homolog_Ext_Tara FROM Config_Balanzas WHERE (Terminal "& _ 
                "= @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Balanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Balanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gramos_kilos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Tipo_Balanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Tipo_Balanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_PLU_Comentario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Fichero_PLU_Comentario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_PLU_Generico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Fichero_PLU_Generico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gramos_kilos2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gramos_kilos3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Epelsa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puerto_Epelsa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Balanza_Enlazada", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Balanza_Enlazada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_BorrarDespuesdeLeer_Receptor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_BorrarDespuesdeLeer_Receptor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_CadenaActivacion_Emisor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Fichero_CadenaActivacion_Emisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_CadenaActivacion_Receptor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Fichero_CadenaActivacion_Receptor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Tipo_Balanza_Emisor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Tipo_Balanza_Emisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Ruta_Emisor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Ruta_Emisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarPeso1kg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPeso1kg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digitos_Plu_FicheroDibal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digitos_Plu_FicheroDibal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Ipesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Ipesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Espera_Display", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Espera_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_TipoBalanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_TipoBalanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_COM_Numero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_COM_Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_COM_Velocidad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_COM_Velocidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_PesoMax1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMax1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_PesoMax2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMax2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_PesoMin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_Escalon1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Escalon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_Escalon2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Escalon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_Tara", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Tara", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_Balanzas] SET [Terminal] = @Terminal, [Num_Balanza] = @Num_Balanza"& _ 
                ", [Num_Puerto] = @Num_Puerto, [Digito_Inicial_Activacion] = @Digito_Inicial_Acti"& _ 
                "vacion, [Digito_Final_Activacion] = @Digito_Final_Activacion, [Cadena_Activacion"& _ 
                "] = @Cadena_Activacion, [Digito_Inicial_Unidades] = @Digito_Inicial_Unidades, [Di"& _ 
                "gito_Final_Unidades] = @Digito_Final_Unidades, [Digito_Inicial_Articulo] = @Digit"& _ 
                "o_Inicial_Articulo, [Digito_Final_Articulos] = @Digito_Final_Articulos, [Digito_"& _ 
                "Inicial_Importe] = @Digito_Inicial_Importe, [Digito_Final_Importe] = @Digito_Fina"& _ 
                "l_Importe, [Gramos_kilos] = @Gramos_kilos, [PFN_Tipo] = @PFN_Tipo, [PFN_Identific"& _ 
                "ador] = @PFN_Identificador, [Fichero_Tipo_Balanza] = @Fichero_Tipo_Balanza, [Fich"& _ 
                "ero_Ruta] = @Fichero_Ruta, [Fichero_PLU_Comentario] = @Fichero_PLU_Comentario, [F"& _ 
                "ichero_PLU_Generico] = @Fichero_PLU_Generico, [Digito_Inicial_Activacion2] = @Dig"& _ 
                "ito_Inicial_Activacion2, [Digito_Final_Activacion2] = @Digito_Final_Activacion2,"& _ 
                " [Cadena_Activacion2] = @Cadena_Activacion2, [Digito_Inicial_Unidades2] = @Digito"& _ 
                "_Inicial_Unidades2, [Digito_Final_Unidades2] = @Digito_Final_Unidades2, [Digito_I"& _ 
                "nicial_Articulo2] = @Digito_Inicial_Articulo2, [Digito_Final_Articulo2] = @Digito"& _ 
                "_Final_Articulo2, [Digito_Inicial_Importe2] = @Digito_Inicial_Importe2, [Digito_F"& _ 
                "inal_Importe2] = @Digito_Final_Importe2, [Gramos_kilos2] = @Gramos_kilos2, [Digit"& _ 
                "o_Inicial_Activacion3] = @Digito_Inicial_Activacion3, [Digito_Final_Activacion3] "& _ 
                "= @Digito_Final_Activacion3, [Cadena_Activacion3] = @Cadena_Activacion3, [Digito_"& _ 
                "Inicial_Unidades3] = @Digito_Inicial_Unidades3, [Digito_Final_Unidades3] = @Digit"& _ 
                "o_Final_Unidades3, [Digito_Inicial_Articulo3] = @Digito_Inicial_Articulo3, [Digit"& _ 
                "o_Final_Articulo3] = @Digito_Final_Articulo3, [Digito_Inicial_Importe3] = @Digito"& _ 
                "_Inicial_Importe3, [Digito_Final_Importe3] = @Digito_Final_Importe3, [Gramos_kilo"& _ 
                "s3] = @Gramos_kilos3, [Puerto_Epelsa] = @Puerto_Epelsa, [Tipo_Balanza_Enlazada] ="& _ 
                " @Tipo_Balanza_Enlazada, [Fichero_BorrarDespuesdeLeer_Receptor] = @Fichero_Borrar"& _ 
                "DespuesdeLeer_Receptor, [Fichero_CadenaActivacion_Emisor] = @Fichero_CadenaActiva"& _ 
                "cion_Emisor, [Fichero_CadenaActivacion_Receptor] = @Fichero_CadenaActivacion_Rece"& _ 
                "ptor, [Fichero_Tipo_Balanza_Emisor] = @Fichero_Tipo_Balanza_Emisor, [Fichero_Rut"& _ 
                "a_Emisor] = @Fichero_Ruta_Emisor, [AvisarPeso1kg] = @AvisarPeso1kg, [Digitos_Plu_"& _ 
                "FicheroDibal] = @Digitos_Plu_FicheroDibal, [Ruta_Ipesa] = @Ruta_Ipesa, [Tiempo_Es"& _ 
                "pera_Display] = @Tiempo_Espera_Display, [Homolog_TipoBalanza] = @Homolog_TipoBala"& _ 
                "nza, [Homolog_COM_Numero] = @Homolog_COM_Numero, [Homolog_COM_Velocidad] = @Homol"& _ 
                "og_COM_Velocidad, [Homolog_Ext_PesoMax1] = @Homolog_Ext_PesoMax1, [Homolog_Ext_Pe"& _ 
                "soMax2] = @Homolog_Ext_PesoMax2, [Homolog_Ext_PesoMin] = @Homolog_Ext_PesoMin, [H"& _ 
                "omolog_Ext_Escalon1] = @Homolog_Ext_Escalon1, [Homolog_Ext_Escalon2] = @Homolog_E"& _ 
                "xt_Escalon2, [Homolog_Ext_Tara] = @Homolog_Ext_Tara WHERE (([Terminal] = @Origina"& _ 
                "l_Terminal) AND ([Num_Balanza] = @Original_Num_Balanza) AND ([Num_Puerto] = @Orig"& _ 
                "inal_Num_Puerto) AND ([Digito_Inicial_Activacion] = @Original_Digito_Inicial_Acti"& _ 
                "vacion) AND ([Digito_Final_Activacion] = @Original_Digito_Final_Activacion) AND (["& _ 
                "Cadena_Activacion] = @Original_Cadena_Activacion) AND ([Digito_Inicial_Unidades] ="& _ 
                " @Original_Digito_Inicial_Unidades) AND ([Digito_Final_Unidades] = @Original_Digi"& _ 
                "to_Final_Unidades) AND ([Digito_Inicial_Articulo] = @Original_Digito_Inicial_Arti"& _ 
                "culo) AND ([Digito_Final_Articulos] = @Original_Digito_Final_Articulos) AND ([Dig"& _ 
                "ito_Inicial_Importe] = @Original_Digito_Inicial_Importe) AND ([Digito_Final_Impor"& _ 
                "te] = @Original_Digito_Final_Importe) AND ([Gramos_kilos] = @Original_Gramos_kilo"& _ 
                "s) AND ([PFN_Tipo] = @Original_PFN_Tipo) AND ([PFN_Identificador] = @Original_PFN"& _ 
                "_Identificador) AND ([Fichero_Tipo_Balanza] = @Original_Fichero_Tipo_Balanza) AND"& _ 
                " ([Fichero_Ruta] = @Original_Fichero_Ruta) AND ([Fichero_PLU_Comentario] = @Origi"& _ 
                "nal_Fichero_PLU_Comentario) AND ([Fichero_PLU_Generico] = @Original_Fichero_PLU_G"& _ 
                "enerico) AND ([Digito_Inicial_Activacion2] = @Original_Digito_Inicial_Activacion2"& _ 
                ") AND ([Digito_Final_Activacion2] = @Original_Digito_Final_Activacion2) AND ([Cad"& _ 
                "ena_Activacion2] = @Original_Cadena_Activacion2) AND ([Digito_Inicial_Unidades2] "& _ 
                "= @Original_Digito_Inicial_Unidades2) AND ([Digito_Final_Unidades2] = @Original_D"& _ 
                "igito_Final_Unidades2) AND ([Digito_Inicial_Articulo2] = @Original_Digito_Inicial"& _ 
                "_Articulo2) AND ([Digito_Final_Articulo2] = @Original_Digito_Final_Articulo2) AND"& _ 
                " ([Digito_Inicial_Importe2] = @Original_Digito_Inicial_Importe2) AND ([Digito_Fin"& _ 
                "al_Importe2] = @Original_Digito_Final_Importe2) AND ([Gramos_kilos2] = @Original_G"& _ 
                "ramos_kilos2) AND ([Digito_Inicial_Activacion3] = @Original_Digito_Inicial_Activa"& _ 
                "cion3) AND ([Digito_Final_Activacion3] = @Original_Digito_Final_Activacion3) AND ("& _ 
                "[Cadena_Activacion3] = @Original_Cadena_Activacion3) AND ([Digito_Inicial_Unidade"& _ 
                "s3] = @Original_Digito_Inicial_Unidades3) AND ([Digito_Final_Unidades3] = @Origin"& _ 
                "al_Digito_Final_Unidades3) AND ([Digito_Inicial_Articulo3] = @Original_Digito_Ini"& _ 
                "cial_Articulo3) AND ([Digito_Final_Articulo3] = @Original_Digito_Final_Articulo3)"& _ 
                " AND ([Digito_Inicial_Importe3] = @Original_Digito_Inicial_Importe3) AND ([Digito"& _ 
                "_Final_Importe3] = @Original_Digito_Final_Importe3) AND ([Gramos_kilos3] = @Origi"& _ 
                "nal_Gramos_kilos3) AND ([Puerto_Epelsa] = @Original_Puerto_Epelsa) AND ([Tipo_Bal"& _ 
                "anza_Enlazada] = @Original_Tipo_Balanza_Enlazada) AND ([Fichero_BorrarDespuesdeLe"& _ 
                "er_Receptor] = @Original_Fichero_BorrarDespuesdeLeer_Receptor) AND ([Fichero_Cade"& _ 
                "naActivacion_Emisor] = @Original_Fichero_CadenaActivacion_Emisor) AND ([Fichero_C"& _ 
                "adenaActivacion_Receptor] = @Original_Fichero_CadenaActivacion_Receptor) AND ([Fi"& _ 
                "chero_Tipo_Balanza_Emisor] = @Original_Fichero_Tipo_Balanza_Emisor) AND ([Fichero"& _ 
                "_Ruta_Emisor] = @Original_Fichero_Ruta_Emisor) AND ([AvisarPeso1kg] = @Original_A"& _ 
                "visarPeso1kg) AND ([Digitos_Plu_FicheroDibal] = @Original_Digitos_Plu_FicheroDiba"& _ 
                "l) AND ([Ruta_Ipesa] = @Original_Ruta_Ipesa) AND ([Tiempo_Espera_Display] = @Orig"& _ 
                "inal_Tiempo_Espera_Display) AND ([Homolog_TipoBalanza] = @Original_Homolog_TipoBa"& _ 
                "lanza) AND ([Homolog_COM_Numero] = @Original_Homolog_COM_Numero) AND ([Homolog_CO"& _ 
                "M_Velocidad] = @Original_Homolog_COM_Velocidad) AND ([Homolog_Ext_PesoMax1] = @Or"& _ 
                "iginal_Homolog_Ext_PesoMax1) AND ([Homolog_Ext_PesoMax2] = @Original_Homolog_Ext_"& _ 
                "PesoMax2) AND ([Homolog_Ext_PesoMin] = @Original_Homolog_Ext_PesoMin) AND ([Homolo"& _ 
                "g_Ext_Escalon1] = @Original_Homolog_Ext_Escalon1) AND ([Homolog_Ext_Escalon2] = @"& _ 
                "Original_Homolog_Ext_Escalon2) AND ([Homolog_Ext_Tara] = @Original_Homolog_Ext_Ta"& _ 
                "ra));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Num_Balanza, Num_Puerto, Digito_In"& _ 
                "icial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unid"& _ 
                "ades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Dig"& _ 
                "ito_Inicial_Importe, Digito_Final_Importe, Gramos_kilos, PFN_Tipo, PFN_Identifica"& _ 
                "dor, Fichero_Tipo_Balanza, Fichero_Ruta, Fichero_PLU_Comentario, Fichero_PLU_Gene"& _ 
                "rico, Digito_Inicial_Activacion2, Digito_Final_Activacion2, Cadena_Activacion2, D"& _ 
                "igito_Inicial_Unidades2, Digito_Final_Unidades2, Digito_Inicial_Articulo2, Digito"& _ 
                "_Final_Articulo2, Digito_Inicial_Importe2, Digito_Final_Importe2, Gramos_kilos2, D"& _ 
                "igito_Inicial_Activacion3, Digito_Final_Activacion3, Cadena_Activacion3, Digito_In"& _ 
                "icial_Unidades3, Digito_Final_Unidades3, Digito_Inicial_Articulo3, Digito_Final_A"& _ 
                "rticulo3, Digito_Inicial_Importe3, Digito_Final_Importe3, Gramos_kilos3, Puerto_E"& _ 
                "pelsa, Tipo_Balanza_Enlazada, Fichero_BorrarDespuesdeLeer_Receptor, Fichero_Cadena"& _ 
                "Activacion_Emisor, Fichero_CadenaActivacion_Receptor, Fichero_Tipo_Balanza_Emisor,"& _ 
                " Fichero_Ruta_Emisor, AvisarPeso1kg, Digitos_Plu_FicheroDibal, Ruta_Ipesa, Tiempo"& _ 
                "_Espera_Display, Homolog_TipoBalanza, Homolog_COM_Numero, Homolog_COM_Velocidad, H"& _ 
                "omolog_Ext_PesoMax1, Homolog_Ext_PesoMax2, Homolog_Ext_PesoMin, Homolog_Ext_Escal"& _ 
                "on1, Homolog_Ext_Escalon2, Homolog_Ext_Tara FROM Config_Balanzas WHERE (Terminal "& _ 
                "= @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Balanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Balanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gramos_kilos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Tipo_Balanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Tipo_Balanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_PLU_Comentario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Fichero_PLU_Comentario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_PLU_Generico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Fichero_PLU_Generico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gramos_kilos2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gramos_kilos3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Epelsa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puerto_Epelsa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Balanza_Enlazada", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Balanza_Enlazada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_BorrarDespuesdeLeer_Receptor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_BorrarDespuesdeLeer_Receptor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_CadenaActivacion_Emisor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Fichero_CadenaActivacion_Emisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_CadenaActivacion_Receptor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Fichero_CadenaActivacion_Receptor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Tipo_Balanza_Emisor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Tipo_Balanza_Emisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Ruta_Emisor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Ruta_Emisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarPeso1kg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPeso1kg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digitos_Plu_FicheroDibal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digitos_Plu_FicheroDibal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Ipesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Ipesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Espera_Display", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Espera_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_TipoBalanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_TipoBalanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_COM_Numero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_COM_Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_COM_Velocidad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_COM_Velocidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_PesoMax1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMax1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_PesoMax2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMax2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_PesoMin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_Escalon1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Escalon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_Escalon2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Escalon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Homolog_Ext_Tara", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Tara", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Balanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Balanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gramos_kilos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Tipo_Balanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Tipo_Balanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_PLU_Comentario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Fichero_PLU_Comentario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_PLU_Generico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Fichero_PLU_Generico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gramos_kilos2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gramos_kilos3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Gramos_kilos3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Epelsa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puerto_Epelsa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Balanza_Enlazada", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Balanza_Enlazada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_BorrarDespuesdeLeer_Receptor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_BorrarDespuesdeLeer_Receptor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_CadenaActivacion_Emisor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Fichero_CadenaActivacion_Emisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_CadenaActivacion_Receptor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Fichero_CadenaActivacion_Receptor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Tipo_Balanza_Emisor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Tipo_Balanza_Emisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Ruta_Emisor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Ruta_Emisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarPeso1kg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPeso1kg", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digitos_Plu_FicheroDibal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digitos_Plu_FicheroDibal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Ipesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Ipesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Espera_Display", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Espera_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_TipoBalanza", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_TipoBalanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_COM_Numero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_COM_Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_COM_Velocidad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_COM_Velocidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_PesoMax1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMax1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_PesoMax2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMax2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_PesoMin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_PesoMin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_Escalon1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Escalon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_Escalon2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Escalon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Homolog_Ext_Tara", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Homolog_Ext_Tara", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Num_Balanza, Num_Puerto, Digito_Inicial_Activacion," & _
                " Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unidades, Digito_Fin"& _ 
                "al_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         Digito_Inicial_Importe, Digito_Final_Importe, Gramos_kilos, PFN_Tipo, PFN_Id"& _ 
                "entificador, Fichero_Tipo_Balanza, Fichero_Ruta, Fichero_PLU_Comentario, Fichero_"& _ 
                "PLU_Generico, Digito_Inicial_Activacion2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         Digito_Final_Activacion2, Cadena_Activacion2, Digito_Inicial_Unidades2, D"& _ 
                "igito_Final_Unidades2, Digito_Inicial_Articulo2, Digito_Final_Articulo2, Digito_"& _ 
                "Inicial_Importe2, Digito_Final_Importe2, Gramos_kilos2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         Digito_Inicial_Activacion3, Digito_Final_Activacion3, Cadena_Activacion3, "& _ 
                "Digito_Inicial_Unidades3, Digito_Final_Unidades3, Digito_Inicial_Articulo3, Digit"& _ 
                "o_Final_Articulo3, Digito_Inicial_Importe3, Digito_Final_Importe3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         Gramos_kilos3, Puerto_Epelsa, Tipo_Balanza_Enlazada, Fichero_BorrarDespues"& _ 
                "deLeer_Receptor, Fichero_CadenaActivacion_Emisor, Fichero_CadenaActivacion_Recepto"& _ 
                "r, Fichero_Tipo_Balanza_Emisor, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         Fichero_Ruta_Emisor, AvisarPeso1kg, Digitos_Plu_FicheroDibal, Ruta_Ipesa, T"& _ 
                "iempo_Espera_Display, Homolog_TipoBalanza, Homolog_COM_Numero, Homolog_COM_Velocid"& _ 
                "ad, Homolog_Ext_PesoMax1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         Homolog_Ext_PesoMax2, Homolog_Ext_PesoMin, Homolog_Ext_Escalon1, Homolog_E"& _ 
                "xt_Escalon2, Homolog_Ext_Tara"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_Balanzas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigBalanzas.Config_BalanzasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigBalanzas.Config_BalanzasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigBalanzas.Config_BalanzasDataTable = New DsConfigBalanzas.Config_BalanzasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigBalanzas.Config_BalanzasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigBalanzas) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Balanzas")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Num_Balanza As Integer,  _
                    ByVal Original_Num_Puerto As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion As Decimal,  _
                    ByVal Original_Digito_Final_Activacion As Decimal,  _
                    ByVal Original_Cadena_Activacion As String,  _
                    ByVal Original_Digito_Inicial_Unidades As Decimal,  _
                    ByVal Original_Digito_Final_Unidades As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo As Decimal,  _
                    ByVal Original_Digito_Final_Articulos As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe As Decimal,  _
                    ByVal Original_Digito_Final_Importe As Decimal,  _
                    ByVal Original_Gramos_kilos As Decimal,  _
                    ByVal Original_PFN_Tipo As Integer,  _
                    ByVal Original_PFN_Identificador As String,  _
                    ByVal Original_Fichero_Tipo_Balanza As Integer,  _
                    ByVal Original_Fichero_Ruta As String,  _
                    ByVal Original_Fichero_PLU_Comentario As Decimal,  _
                    ByVal Original_Fichero_PLU_Generico As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion2 As Decimal,  _
                    ByVal Original_Digito_Final_Activacion2 As Decimal,  _
                    ByVal Original_Cadena_Activacion2 As String,  _
                    ByVal Original_Digito_Inicial_Unidades2 As Decimal,  _
                    ByVal Original_Digito_Final_Unidades2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo2 As Decimal,  _
                    ByVal Original_Digito_Final_Articulo2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe2 As Decimal,  _
                    ByVal Original_Digito_Final_Importe2 As Decimal,  _
                    ByVal Original_Gramos_kilos2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion3 As Decimal,  _
                    ByVal Original_Digito_Final_Activacion3 As Decimal,  _
                    ByVal Original_Cadena_Activacion3 As String,  _
                    ByVal Original_Digito_Inicial_Unidades3 As Decimal,  _
                    ByVal Original_Digito_Final_Unidades3 As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo3 As Decimal,  _
                    ByVal Original_Digito_Final_Articulo3 As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe3 As Decimal,  _
                    ByVal Original_Digito_Final_Importe3 As Decimal,  _
                    ByVal Original_Gramos_kilos3 As Decimal,  _
                    ByVal Original_Puerto_Epelsa As String,  _
                    ByVal Original_Tipo_Balanza_Enlazada As Integer,  _
                    ByVal Original_Fichero_BorrarDespuesdeLeer_Receptor As Boolean,  _
                    ByVal Original_Fichero_CadenaActivacion_Emisor As Decimal,  _
                    ByVal Original_Fichero_CadenaActivacion_Receptor As Decimal,  _
                    ByVal Original_Fichero_Tipo_Balanza_Emisor As Integer,  _
                    ByVal Original_Fichero_Ruta_Emisor As String,  _
                    ByVal Original_AvisarPeso1kg As Boolean,  _
                    ByVal Original_Digitos_Plu_FicheroDibal As Decimal,  _
                    ByVal Original_Ruta_Ipesa As String,  _
                    ByVal Original_Tiempo_Espera_Display As Integer,  _
                    ByVal Original_Homolog_TipoBalanza As Integer,  _
                    ByVal Original_Homolog_COM_Numero As Integer,  _
                    ByVal Original_Homolog_COM_Velocidad As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMax1 As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMax2 As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMin As Integer,  _
                    ByVal Original_Homolog_Ext_Escalon1 As Integer,  _
                    ByVal Original_Homolog_Ext_Escalon2 As Integer,  _
                    ByVal Original_Homolog_Ext_Tara As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Num_Balanza,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Puerto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Digito_Inicial_Activacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Digito_Final_Activacion,Decimal)
            If (Original_Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Cadena_Activacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Digito_Inicial_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Digito_Final_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Digito_Inicial_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Digito_Final_Articulos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Digito_Inicial_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Digito_Final_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Gramos_kilos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PFN_Tipo,Integer)
            If (Original_PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFN_Identificador")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_PFN_Identificador,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Fichero_Tipo_Balanza,Integer)
            If (Original_Fichero_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fichero_Ruta")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Fichero_Ruta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Fichero_PLU_Comentario,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Fichero_PLU_Generico,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Digito_Inicial_Activacion2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Digito_Final_Activacion2,Decimal)
            If (Original_Cadena_Activacion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion2")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Cadena_Activacion2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Digito_Inicial_Unidades2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Digito_Final_Unidades2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Digito_Inicial_Articulo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Digito_Final_Articulo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Digito_Inicial_Importe2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Digito_Final_Importe2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Gramos_kilos2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Digito_Inicial_Activacion3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Digito_Final_Activacion3,Decimal)
            If (Original_Cadena_Activacion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion3")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Cadena_Activacion3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Digito_Inicial_Unidades3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Digito_Final_Unidades3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Digito_Inicial_Articulo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Digito_Final_Articulo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Digito_Inicial_Importe3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Digito_Final_Importe3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Gramos_kilos3,Decimal)
            If (Original_Puerto_Epelsa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Puerto_Epelsa")
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Puerto_Epelsa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Tipo_Balanza_Enlazada,Integer)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Fichero_BorrarDespuesdeLeer_Receptor,Boolean)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Fichero_CadenaActivacion_Emisor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Fichero_CadenaActivacion_Receptor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Fichero_Tipo_Balanza_Emisor,Integer)
            If (Original_Fichero_Ruta_Emisor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fichero_Ruta_Emisor")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Fichero_Ruta_Emisor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_AvisarPeso1kg,Boolean)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Digitos_Plu_FicheroDibal,Decimal)
            If (Original_Ruta_Ipesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Ipesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Ruta_Ipesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Tiempo_Espera_Display,Integer)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Homolog_TipoBalanza,Integer)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Homolog_COM_Numero,Integer)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Homolog_COM_Velocidad,Integer)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Homolog_Ext_PesoMax1,Integer)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Homolog_Ext_PesoMax2,Integer)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Homolog_Ext_PesoMin,Integer)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Homolog_Ext_Escalon1,Integer)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Homolog_Ext_Escalon2,Integer)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Homolog_Ext_Tara,Integer)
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
        Public Overloads Overridable Function Insert( _
                    ByVal Terminal As Decimal,  _
                    ByVal Num_Balanza As Integer,  _
                    ByVal Num_Puerto As Decimal,  _
                    ByVal Digito_Inicial_Activacion As Decimal,  _
                    ByVal Digito_Final_Activacion As Decimal,  _
                    ByVal Cadena_Activacion As String,  _
                    ByVal Digito_Inicial_Unidades As Decimal,  _
                    ByVal Digito_Final_Unidades As Decimal,  _
                    ByVal Digito_Inicial_Articulo As Decimal,  _
                    ByVal Digito_Final_Articulos As Decimal,  _
                    ByVal Digito_Inicial_Importe As Decimal,  _
                    ByVal Digito_Final_Importe As Decimal,  _
                    ByVal Gramos_kilos As Decimal,  _
                    ByVal PFN_Tipo As Integer,  _
                    ByVal PFN_Identificador As String,  _
                    ByVal Fichero_Tipo_Balanza As Integer,  _
                    ByVal Fichero_Ruta As String,  _
                    ByVal Fichero_PLU_Comentario As Decimal,  _
                    ByVal Fichero_PLU_Generico As Decimal,  _
                    ByVal Digito_Inicial_Activacion2 As Decimal,  _
                    ByVal Digito_Final_Activacion2 As Decimal,  _
                    ByVal Cadena_Activacion2 As String,  _
                    ByVal Digito_Inicial_Unidades2 As Decimal,  _
                    ByVal Digito_Final_Unidades2 As Decimal,  _
                    ByVal Digito_Inicial_Articulo2 As Decimal,  _
                    ByVal Digito_Final_Articulo2 As Decimal,  _
                    ByVal Digito_Inicial_Importe2 As Decimal,  _
                    ByVal Digito_Final_Importe2 As Decimal,  _
                    ByVal Gramos_kilos2 As Decimal,  _
                    ByVal Digito_Inicial_Activacion3 As Decimal,  _
                    ByVal Digito_Final_Activacion3 As Decimal,  _
                    ByVal Cadena_Activacion3 As String,  _
                    ByVal Digito_Inicial_Unidades3 As Decimal,  _
                    ByVal Digito_Final_Unidades3 As Decimal,  _
                    ByVal Digito_Inicial_Articulo3 As Decimal,  _
                    ByVal Digito_Final_Articulo3 As Decimal,  _
                    ByVal Digito_Inicial_Importe3 As Decimal,  _
                    ByVal Digito_Final_Importe3 As Decimal,  _
                    ByVal Gramos_kilos3 As Decimal,  _
                    ByVal Puerto_Epelsa As String,  _
                    ByVal Tipo_Balanza_Enlazada As Integer,  _
                    ByVal Fichero_BorrarDespuesdeLeer_Receptor As Boolean,  _
                    ByVal Fichero_CadenaActivacion_Emisor As Decimal,  _
                    ByVal Fichero_CadenaActivacion_Receptor As Decimal,  _
                    ByVal Fichero_Tipo_Balanza_Emisor As Integer,  _
                    ByVal Fichero_Ruta_Emisor As String,  _
                    ByVal AvisarPeso1kg As Boolean,  _
                    ByVal Digitos_Plu_FicheroDibal As Decimal,  _
                    ByVal Ruta_Ipesa As String,  _
                    ByVal Tiempo_Espera_Display As Integer,  _
                    ByVal Homolog_TipoBalanza As Integer,  _
                    ByVal Homolog_COM_Numero As Integer,  _
                    ByVal Homolog_COM_Velocidad As Integer,  _
                    ByVal Homolog_Ext_PesoMax1 As Integer,  _
                    ByVal Homolog_Ext_PesoMax2 As Integer,  _
                    ByVal Homolog_Ext_PesoMin As Integer,  _
                    ByVal Homolog_Ext_Escalon1 As Integer,  _
                    ByVal Homolog_Ext_Escalon2 As Integer,  _
                    ByVal Homolog_Ext_Tara As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Num_Balanza,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Puerto,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Digito_Inicial_Activacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Digito_Final_Activacion,Decimal)
            If (Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cadena_Activacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Digito_Inicial_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Digito_Final_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Digito_Inicial_Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Digito_Final_Articulos,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Digito_Inicial_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Digito_Final_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Gramos_kilos,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(PFN_Tipo,Integer)
            If (PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PFN_Identificador")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PFN_Identificador,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Fichero_Tipo_Balanza,Integer)
            If (Fichero_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fichero_Ruta")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Fichero_Ruta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Fichero_PLU_Comentario,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Fichero_PLU_Generico,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Digito_Inicial_Activacion2,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Digito_Final_Activacion2,Decimal)
            If (Cadena_Activacion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion2")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Cadena_Activacion2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Digito_Inicial_Unidades2,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Digito_Final_Unidades2,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Digito_Inicial_Articulo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Digito_Final_Articulo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Digito_Inicial_Importe2,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Digito_Final_Importe2,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Gramos_kilos2,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Digito_Inicial_Activacion3,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Digito_Final_Activacion3,Decimal)
            If (Cadena_Activacion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion3")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Cadena_Activacion3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Digito_Inicial_Unidades3,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Digito_Final_Unidades3,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Digito_Inicial_Articulo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Digito_Final_Articulo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Digito_Inicial_Importe3,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Digito_Final_Importe3,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Gramos_kilos3,Decimal)
            If (Puerto_Epelsa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Puerto_Epelsa")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Puerto_Epelsa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Tipo_Balanza_Enlazada,Integer)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Fichero_BorrarDespuesdeLeer_Receptor,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Fichero_CadenaActivacion_Emisor,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Fichero_CadenaActivacion_Receptor,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Fichero_Tipo_Balanza_Emisor,Integer)
            If (Fichero_Ruta_Emisor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fichero_Ruta_Emisor")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Fichero_Ruta_Emisor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(AvisarPeso1kg,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Digitos_Plu_FicheroDibal,Decimal)
            If (Ruta_Ipesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Ipesa")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Ruta_Ipesa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Tiempo_Espera_Display,Integer)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Homolog_TipoBalanza,Integer)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Homolog_COM_Numero,Integer)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Homolog_COM_Velocidad,Integer)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Homolog_Ext_PesoMax1,Integer)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Homolog_Ext_PesoMax2,Integer)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Homolog_Ext_PesoMin,Integer)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Homolog_Ext_Escalon1,Integer)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Homolog_Ext_Escalon2,Integer)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Homolog_Ext_Tara,Integer)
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
        Public Overloads Overridable Function Update( _
                    ByVal Terminal As Decimal,  _
                    ByVal Num_Balanza As Integer,  _
                    ByVal Num_Puerto As Decimal,  _
                    ByVal Digito_Inicial_Activacion As Decimal,  _
                    ByVal Digito_Final_Activacion As Decimal,  _
                    ByVal Cadena_Activacion As String,  _
                    ByVal Digito_Inicial_Unidades As Decimal,  _
                    ByVal Digito_Final_Unidades As Decimal,  _
                    ByVal Digito_Inicial_Articulo As Decimal,  _
                    ByVal Digito_Final_Articulos As Decimal,  _
                    ByVal Digito_Inicial_Importe As Decimal,  _
                    ByVal Digito_Final_Importe As Decimal,  _
                    ByVal Gramos_kilos As Decimal,  _
                    ByVal PFN_Tipo As Integer,  _
                    ByVal PFN_Identificador As String,  _
                    ByVal Fichero_Tipo_Balanza As Integer,  _
                    ByVal Fichero_Ruta As String,  _
                    ByVal Fichero_PLU_Comentario As Decimal,  _
                    ByVal Fichero_PLU_Generico As Decimal,  _
                    ByVal Digito_Inicial_Activacion2 As Decimal,  _
                    ByVal Digito_Final_Activacion2 As Decimal,  _
                    ByVal Cadena_Activacion2 As String,  _
                    ByVal Digito_Inicial_Unidades2 As Decimal,  _
                    ByVal Digito_Final_Unidades2 As Decimal,  _
                    ByVal Digito_Inicial_Articulo2 As Decimal,  _
                    ByVal Digito_Final_Articulo2 As Decimal,  _
                    ByVal Digito_Inicial_Importe2 As Decimal,  _
                    ByVal Digito_Final_Importe2 As Decimal,  _
                    ByVal Gramos_kilos2 As Decimal,  _
                    ByVal Digito_Inicial_Activacion3 As Decimal,  _
                    ByVal Digito_Final_Activacion3 As Decimal,  _
                    ByVal Cadena_Activacion3 As String,  _
                    ByVal Digito_Inicial_Unidades3 As Decimal,  _
                    ByVal Digito_Final_Unidades3 As Decimal,  _
                    ByVal Digito_Inicial_Articulo3 As Decimal,  _
                    ByVal Digito_Final_Articulo3 As Decimal,  _
                    ByVal Digito_Inicial_Importe3 As Decimal,  _
                    ByVal Digito_Final_Importe3 As Decimal,  _
                    ByVal Gramos_kilos3 As Decimal,  _
                    ByVal Puerto_Epelsa As String,  _
                    ByVal Tipo_Balanza_Enlazada As Integer,  _
                    ByVal Fichero_BorrarDespuesdeLeer_Receptor As Boolean,  _
                    ByVal Fichero_CadenaActivacion_Emisor As Decimal,  _
                    ByVal Fichero_CadenaActivacion_Receptor As Decimal,  _
                    ByVal Fichero_Tipo_Balanza_Emisor As Integer,  _
                    ByVal Fichero_Ruta_Emisor As String,  _
                    ByVal AvisarPeso1kg As Boolean,  _
                    ByVal Digitos_Plu_FicheroDibal As Decimal,  _
                    ByVal Ruta_Ipesa As String,  _
                    ByVal Tiempo_Espera_Display As Integer,  _
                    ByVal Homolog_TipoBalanza As Integer,  _
                    ByVal Homolog_COM_Numero As Integer,  _
                    ByVal Homolog_COM_Velocidad As Integer,  _
                    ByVal Homolog_Ext_PesoMax1 As Integer,  _
                    ByVal Homolog_Ext_PesoMax2 As Integer,  _
                    ByVal Homolog_Ext_PesoMin As Integer,  _
                    ByVal Homolog_Ext_Escalon1 As Integer,  _
                    ByVal Homolog_Ext_Escalon2 As Integer,  _
                    ByVal Homolog_Ext_Tara As Integer,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Num_Balanza As Integer,  _
                    ByVal Original_Num_Puerto As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion As Decimal,  _
                    ByVal Original_Digito_Final_Activacion As Decimal,  _
                    ByVal Original_Cadena_Activacion As String,  _
                    ByVal Original_Digito_Inicial_Unidades As Decimal,  _
                    ByVal Original_Digito_Final_Unidades As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo As Decimal,  _
                    ByVal Original_Digito_Final_Articulos As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe As Decimal,  _
                    ByVal Original_Digito_Final_Importe As Decimal,  _
                    ByVal Original_Gramos_kilos As Decimal,  _
                    ByVal Original_PFN_Tipo As Integer,  _
                    ByVal Original_PFN_Identificador As String,  _
                    ByVal Original_Fichero_Tipo_Balanza As Integer,  _
                    ByVal Original_Fichero_Ruta As String,  _
                    ByVal Original_Fichero_PLU_Comentario As Decimal,  _
                    ByVal Original_Fichero_PLU_Generico As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion2 As Decimal,  _
                    ByVal Original_Digito_Final_Activacion2 As Decimal,  _
                    ByVal Original_Cadena_Activacion2 As String,  _
                    ByVal Original_Digito_Inicial_Unidades2 As Decimal,  _
                    ByVal Original_Digito_Final_Unidades2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo2 As Decimal,  _
                    ByVal Original_Digito_Final_Articulo2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe2 As Decimal,  _
                    ByVal Original_Digito_Final_Importe2 As Decimal,  _
                    ByVal Original_Gramos_kilos2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion3 As Decimal,  _
                    ByVal Original_Digito_Final_Activacion3 As Decimal,  _
                    ByVal Original_Cadena_Activacion3 As String,  _
                    ByVal Original_Digito_Inicial_Unidades3 As Decimal,  _
                    ByVal Original_Digito_Final_Unidades3 As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo3 As Decimal,  _
                    ByVal Original_Digito_Final_Articulo3 As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe3 As Decimal,  _
                    ByVal Original_Digito_Final_Importe3 As Decimal,  _
                    ByVal Original_Gramos_kilos3 As Decimal,  _
                    ByVal Original_Puerto_Epelsa As String,  _
                    ByVal Original_Tipo_Balanza_Enlazada As Integer,  _
                    ByVal Original_Fichero_BorrarDespuesdeLeer_Receptor As Boolean,  _
                    ByVal Original_Fichero_CadenaActivacion_Emisor As Decimal,  _
                    ByVal Original_Fichero_CadenaActivacion_Receptor As Decimal,  _
                    ByVal Original_Fichero_Tipo_Balanza_Emisor As Integer,  _
                    ByVal Original_Fichero_Ruta_Emisor As String,  _
                    ByVal Original_AvisarPeso1kg As Boolean,  _
                    ByVal Original_Digitos_Plu_FicheroDibal As Decimal,  _
                    ByVal Original_Ruta_Ipesa As String,  _
                    ByVal Original_Tiempo_Espera_Display As Integer,  _
                    ByVal Original_Homolog_TipoBalanza As Integer,  _
                    ByVal Original_Homolog_COM_Numero As Integer,  _
                    ByVal Original_Homolog_COM_Velocidad As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMax1 As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMax2 As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMin As Integer,  _
                    ByVal Original_Homolog_Ext_Escalon1 As Integer,  _
                    ByVal Original_Homolog_Ext_Escalon2 As Integer,  _
                    ByVal Original_Homolog_Ext_Tara As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Num_Balanza,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Puerto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Digito_Inicial_Activacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Digito_Final_Activacion,Decimal)
            If (Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Cadena_Activacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Digito_Inicial_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Digito_Final_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Digito_Inicial_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Digito_Final_Articulos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Digito_Inicial_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Digito_Final_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Gramos_kilos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PFN_Tipo,Integer)
            If (PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PFN_Identificador")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PFN_Identificador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Fichero_Tipo_Balanza,Integer)
            If (Fichero_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fichero_Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Fichero_Ruta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Fichero_PLU_Comentario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Fichero_PLU_Generico,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Digito_Inicial_Activacion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Digito_Final_Activacion2,Decimal)
            If (Cadena_Activacion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion2")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Cadena_Activacion2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Digito_Inicial_Unidades2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Digito_Final_Unidades2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Digito_Inicial_Articulo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Digito_Final_Articulo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Digito_Inicial_Importe2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Digito_Final_Importe2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Gramos_kilos2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Digito_Inicial_Activacion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Digito_Final_Activacion3,Decimal)
            If (Cadena_Activacion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion3")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Cadena_Activacion3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Digito_Inicial_Unidades3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Digito_Final_Unidades3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Digito_Inicial_Articulo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Digito_Final_Articulo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Digito_Inicial_Importe3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Digito_Final_Importe3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Gramos_kilos3,Decimal)
            If (Puerto_Epelsa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Puerto_Epelsa")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Puerto_Epelsa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Tipo_Balanza_Enlazada,Integer)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Fichero_BorrarDespuesdeLeer_Receptor,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Fichero_CadenaActivacion_Emisor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Fichero_CadenaActivacion_Receptor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Fichero_Tipo_Balanza_Emisor,Integer)
            If (Fichero_Ruta_Emisor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fichero_Ruta_Emisor")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Fichero_Ruta_Emisor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(AvisarPeso1kg,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Digitos_Plu_FicheroDibal,Decimal)
            If (Ruta_Ipesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Ipesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Ruta_Ipesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Tiempo_Espera_Display,Integer)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Homolog_TipoBalanza,Integer)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Homolog_COM_Numero,Integer)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Homolog_COM_Velocidad,Integer)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Homolog_Ext_PesoMax1,Integer)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Homolog_Ext_PesoMax2,Integer)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Homolog_Ext_PesoMin,Integer)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Homolog_Ext_Escalon1,Integer)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Homolog_Ext_Escalon2,Integer)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Homolog_Ext_Tara,Integer)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Num_Balanza,Integer)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Num_Puerto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Digito_Inicial_Activacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Digito_Final_Activacion,Decimal)
            If (Original_Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Cadena_Activacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Digito_Inicial_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Digito_Final_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Digito_Inicial_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Digito_Final_Articulos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Digito_Inicial_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Digito_Final_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Gramos_kilos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_PFN_Tipo,Integer)
            If (Original_PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFN_Identificador")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_PFN_Identificador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Fichero_Tipo_Balanza,Integer)
            If (Original_Fichero_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fichero_Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Fichero_Ruta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Fichero_PLU_Comentario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Fichero_PLU_Generico,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Digito_Inicial_Activacion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Digito_Final_Activacion2,Decimal)
            If (Original_Cadena_Activacion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion2")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Cadena_Activacion2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Digito_Inicial_Unidades2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Digito_Final_Unidades2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Digito_Inicial_Articulo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Digito_Final_Articulo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Digito_Inicial_Importe2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Digito_Final_Importe2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Gramos_kilos2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Digito_Inicial_Activacion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Digito_Final_Activacion3,Decimal)
            If (Original_Cadena_Activacion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion3")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Cadena_Activacion3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Digito_Inicial_Unidades3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Digito_Final_Unidades3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Digito_Inicial_Articulo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Digito_Final_Articulo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Digito_Inicial_Importe3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Digito_Final_Importe3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Gramos_kilos3,Decimal)
            If (Original_Puerto_Epelsa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Puerto_Epelsa")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Puerto_Epelsa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Tipo_Balanza_Enlazada,Integer)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Fichero_BorrarDespuesdeLeer_Receptor,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Fichero_CadenaActivacion_Emisor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Fichero_CadenaActivacion_Receptor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Fichero_Tipo_Balanza_Emisor,Integer)
            If (Original_Fichero_Ruta_Emisor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fichero_Ruta_Emisor")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Fichero_Ruta_Emisor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_AvisarPeso1kg,Boolean)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Digitos_Plu_FicheroDibal,Decimal)
            If (Original_Ruta_Ipesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Ipesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Ruta_Ipesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Tiempo_Espera_Display,Integer)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Homolog_TipoBalanza,Integer)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Homolog_COM_Numero,Integer)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Homolog_COM_Velocidad,Integer)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Homolog_Ext_PesoMax1,Integer)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Homolog_Ext_PesoMax2,Integer)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Homolog_Ext_PesoMin,Integer)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Homolog_Ext_Escalon1,Integer)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Homolog_Ext_Escalon2,Integer)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Homolog_Ext_Tara,Integer)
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
        Public Overloads Overridable Function Update( _
                    ByVal Num_Balanza As Integer,  _
                    ByVal Num_Puerto As Decimal,  _
                    ByVal Digito_Inicial_Activacion As Decimal,  _
                    ByVal Digito_Final_Activacion As Decimal,  _
                    ByVal Cadena_Activacion As String,  _
                    ByVal Digito_Inicial_Unidades As Decimal,  _
                    ByVal Digito_Final_Unidades As Decimal,  _
                    ByVal Digito_Inicial_Articulo As Decimal,  _
                    ByVal Digito_Final_Articulos As Decimal,  _
                    ByVal Digito_Inicial_Importe As Decimal,  _
                    ByVal Digito_Final_Importe As Decimal,  _
                    ByVal Gramos_kilos As Decimal,  _
                    ByVal PFN_Tipo As Integer,  _
                    ByVal PFN_Identificador As String,  _
                    ByVal Fichero_Tipo_Balanza As Integer,  _
                    ByVal Fichero_Ruta As String,  _
                    ByVal Fichero_PLU_Comentario As Decimal,  _
                    ByVal Fichero_PLU_Generico As Decimal,  _
                    ByVal Digito_Inicial_Activacion2 As Decimal,  _
                    ByVal Digito_Final_Activacion2 As Decimal,  _
                    ByVal Cadena_Activacion2 As String,  _
                    ByVal Digito_Inicial_Unidades2 As Decimal,  _
                    ByVal Digito_Final_Unidades2 As Decimal,  _
                    ByVal Digito_Inicial_Articulo2 As Decimal,  _
                    ByVal Digito_Final_Articulo2 As Decimal,  _
                    ByVal Digito_Inicial_Importe2 As Decimal,  _
                    ByVal Digito_Final_Importe2 As Decimal,  _
                    ByVal Gramos_kilos2 As Decimal,  _
                    ByVal Digito_Inicial_Activacion3 As Decimal,  _
                    ByVal Digito_Final_Activacion3 As Decimal,  _
                    ByVal Cadena_Activacion3 As String,  _
                    ByVal Digito_Inicial_Unidades3 As Decimal,  _
                    ByVal Digito_Final_Unidades3 As Decimal,  _
                    ByVal Digito_Inicial_Articulo3 As Decimal,  _
                    ByVal Digito_Final_Articulo3 As Decimal,  _
                    ByVal Digito_Inicial_Importe3 As Decimal,  _
                    ByVal Digito_Final_Importe3 As Decimal,  _
                    ByVal Gramos_kilos3 As Decimal,  _
                    ByVal Puerto_Epelsa As String,  _
                    ByVal Tipo_Balanza_Enlazada As Integer,  _
                    ByVal Fichero_BorrarDespuesdeLeer_Receptor As Boolean,  _
                    ByVal Fichero_CadenaActivacion_Emisor As Decimal,  _
                    ByVal Fichero_CadenaActivacion_Receptor As Decimal,  _
                    ByVal Fichero_Tipo_Balanza_Emisor As Integer,  _
                    ByVal Fichero_Ruta_Emisor As String,  _
                    ByVal AvisarPeso1kg As Boolean,  _
                    ByVal Digitos_Plu_FicheroDibal As Decimal,  _
                    ByVal Ruta_Ipesa As String,  _
                    ByVal Tiempo_Espera_Display As Integer,  _
                    ByVal Homolog_TipoBalanza As Integer,  _
                    ByVal Homolog_COM_Numero As Integer,  _
                    ByVal Homolog_COM_Velocidad As Integer,  _
                    ByVal Homolog_Ext_PesoMax1 As Integer,  _
                    ByVal Homolog_Ext_PesoMax2 As Integer,  _
                    ByVal Homolog_Ext_PesoMin As Integer,  _
                    ByVal Homolog_Ext_Escalon1 As Integer,  _
                    ByVal Homolog_Ext_Escalon2 As Integer,  _
                    ByVal Homolog_Ext_Tara As Integer,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Num_Balanza As Integer,  _
                    ByVal Original_Num_Puerto As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion As Decimal,  _
                    ByVal Original_Digito_Final_Activacion As Decimal,  _
                    ByVal Original_Cadena_Activacion As String,  _
                    ByVal Original_Digito_Inicial_Unidades As Decimal,  _
                    ByVal Original_Digito_Final_Unidades As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo As Decimal,  _
                    ByVal Original_Digito_Final_Articulos As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe As Decimal,  _
                    ByVal Original_Digito_Final_Importe As Decimal,  _
                    ByVal Original_Gramos_kilos As Decimal,  _
                    ByVal Original_PFN_Tipo As Integer,  _
                    ByVal Original_PFN_Identificador As String,  _
                    ByVal Original_Fichero_Tipo_Balanza As Integer,  _
                    ByVal Original_Fichero_Ruta As String,  _
                    ByVal Original_Fichero_PLU_Comentario As Decimal,  _
                    ByVal Original_Fichero_PLU_Generico As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion2 As Decimal,  _
                    ByVal Original_Digito_Final_Activacion2 As Decimal,  _
                    ByVal Original_Cadena_Activacion2 As String,  _
                    ByVal Original_Digito_Inicial_Unidades2 As Decimal,  _
                    ByVal Original_Digito_Final_Unidades2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo2 As Decimal,  _
                    ByVal Original_Digito_Final_Articulo2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe2 As Decimal,  _
                    ByVal Original_Digito_Final_Importe2 As Decimal,  _
                    ByVal Original_Gramos_kilos2 As Decimal,  _
                    ByVal Original_Digito_Inicial_Activacion3 As Decimal,  _
                    ByVal Original_Digito_Final_Activacion3 As Decimal,  _
                    ByVal Original_Cadena_Activacion3 As String,  _
                    ByVal Original_Digito_Inicial_Unidades3 As Decimal,  _
                    ByVal Original_Digito_Final_Unidades3 As Decimal,  _
                    ByVal Original_Digito_Inicial_Articulo3 As Decimal,  _
                    ByVal Original_Digito_Final_Articulo3 As Decimal,  _
                    ByVal Original_Digito_Inicial_Importe3 As Decimal,  _
                    ByVal Original_Digito_Final_Importe3 As Decimal,  _
                    ByVal Original_Gramos_kilos3 As Decimal,  _
                    ByVal Original_Puerto_Epelsa As String,  _
                    ByVal Original_Tipo_Balanza_Enlazada As Integer,  _
                    ByVal Original_Fichero_BorrarDespuesdeLeer_Receptor As Boolean,  _
                    ByVal Original_Fichero_CadenaActivacion_Emisor As Decimal,  _
                    ByVal Original_Fichero_CadenaActivacion_Receptor As Decimal,  _
                    ByVal Original_Fichero_Tipo_Balanza_Emisor As Integer,  _
                    ByVal Original_Fichero_Ruta_Emisor As String,  _
                    ByVal Original_AvisarPeso1kg As Boolean,  _
                    ByVal Original_Digitos_Plu_FicheroDibal As Decimal,  _
                    ByVal Original_Ruta_Ipesa As String,  _
                    ByVal Original_Tiempo_Espera_Display As Integer,  _
                    ByVal Original_Homolog_TipoBalanza As Integer,  _
                    ByVal Original_Homolog_COM_Numero As Integer,  _
                    ByVal Original_Homolog_COM_Velocidad As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMax1 As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMax2 As Integer,  _
                    ByVal Original_Homolog_Ext_PesoMin As Integer,  _
                    ByVal Original_Homolog_Ext_Escalon1 As Integer,  _
                    ByVal Original_Homolog_Ext_Escalon2 As Integer,  _
                    ByVal Original_Homolog_Ext_Tara As Integer) As Integer
            Return Me.Update(Original_Terminal, Num_Balanza, Num_Puerto, Digito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Digito_Inicial_Importe, Digito_Final_Importe, Gramos_kilos, PFN_Tipo, PFN_Identificador, Fichero_Tipo_Balanza, Fichero_Ruta, Fichero_PLU_Comentario, Fichero_PLU_Generico, Digito_Inicial_Activacion2, Digito_Final_Activacion2, Cadena_Activacion2, Digito_Inicial_Unidades2, Digito_Final_Unidades2, Digito_Inicial_Articulo2, Digito_Final_Articulo2, Digito_Inicial_Importe2, Digito_Final_Importe2, Gramos_kilos2, Digito_Inicial_Activacion3, Digito_Final_Activacion3, Cadena_Activacion3, Digito_Inicial_Unidades3, Digito_Final_Unidades3, Digito_Inicial_Articulo3, Digito_Final_Articulo3, Digito_Inicial_Importe3, Digito_Final_Importe3, Gramos_kilos3, Puerto_Epelsa, Tipo_Balanza_Enlazada, Fichero_BorrarDespuesdeLeer_Receptor, Fichero_CadenaActivacion_Emisor, Fichero_CadenaActivacion_Receptor, Fichero_Tipo_Balanza_Emisor, Fichero_Ruta_Emisor, AvisarPeso1kg, Digitos_Plu_FicheroDibal, Ruta_Ipesa, Tiempo_Espera_Display, Homolog_TipoBalanza, Homolog_COM_Numero, Homolog_COM_Velocidad, Homolog_Ext_PesoMax1, Homolog_Ext_PesoMax2, Homolog_Ext_PesoMin, Homolog_Ext_Escalon1, Homolog_Ext_Escalon2, Homolog_Ext_Tara, Original_Terminal, Original_Num_Balanza, Original_Num_Puerto, Original_Digito_Inicial_Activacion, Original_Digito_Final_Activacion, Original_Cadena_Activacion, Original_Digito_Inicial_Unidades, Original_Digito_Final_Unidades, Original_Digito_Inicial_Articulo, Original_Digito_Final_Articulos, Original_Digito_Inicial_Importe, Original_Digito_Final_Importe, Original_Gramos_kilos, Original_PFN_Tipo, Original_PFN_Identificador, Original_Fichero_Tipo_Balanza, Original_Fichero_Ruta, Original_Fichero_PLU_Comentario, Original_Fichero_PLU_Generico, Original_Digito_Inicial_Activacion2, Original_Digito_Final_Activacion2, Original_Cadena_Activacion2, Original_Digito_Inicial_Unidades2, Original_Digito_Final_Unidades2, Original_Digito_Inicial_Articulo2, Original_Digito_Final_Articulo2, Original_Digito_Inicial_Importe2, Original_Digito_Final_Importe2, Original_Gramos_kilos2, Original_Digito_Inicial_Activacion3, Original_Digito_Final_Activacion3, Original_Cadena_Activacion3, Original_Digito_Inicial_Unidades3, Original_Digito_Final_Unidades3, Original_Digito_Inicial_Articulo3, Original_Digito_Final_Articulo3, Original_Digito_Inicial_Importe3, Original_Digito_Final_Importe3, Original_Gramos_kilos3, Original_Puerto_Epelsa, Original_Tipo_Balanza_Enlazada, Original_Fichero_BorrarDespuesdeLeer_Receptor, Original_Fichero_CadenaActivacion_Emisor, Original_Fichero_CadenaActivacion_Receptor, Original_Fichero_Tipo_Balanza_Emisor, Original_Fichero_Ruta_Emisor, Original_AvisarPeso1kg, Original_Digitos_Plu_FicheroDibal, Original_Ruta_Ipesa, Original_Tiempo_Espera_Display, Original_Homolog_TipoBalanza, Original_Homolog_COM_Numero, Original_Homolog_COM_Velocidad, Original_Homolog_Ext_PesoMax1, Original_Homolog_Ext_PesoMax2, Original_Homolog_Ext_PesoMin, Original_Homolog_Ext_Escalon1, Original_Homolog_Ext_Escalon2, Original_Homolog_Ext_Tara)
        End Function
    End Class
    
End Namespace
