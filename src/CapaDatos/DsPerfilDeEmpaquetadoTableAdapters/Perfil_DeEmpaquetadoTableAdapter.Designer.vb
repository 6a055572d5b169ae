Option Strict Off
Option Explicit On

Namespace DsPerfilDeEmpaquetadoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Perfil_DeEmpaquetadoTableAdapter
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
            tableMapping.DataSetTable = "Perfil_DeEmpaquetado"
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Fecha_Caducidad", "Fecha_Caducidad")
            tableMapping.ColumnMappings.Add("Caducidad", "Caducidad")
            tableMapping.ColumnMappings.Add("Fecha_Consumo_Pref", "Fecha_Consumo_Pref")
            tableMapping.ColumnMappings.Add("Consumo_Pref", "Consumo_Pref")
            tableMapping.ColumnMappings.Add("Fecha_Envasado", "Fecha_Envasado")
            tableMapping.ColumnMappings.Add("Fecha_Produccion", "Fecha_Produccion")
            tableMapping.ColumnMappings.Add("Lugar_Despiece", "Lugar_Despiece")
            tableMapping.ColumnMappings.Add("Ruta", "Ruta")
            tableMapping.ColumnMappings.Add("Lote", "Lote")
            tableMapping.ColumnMappings.Add("Pregunta1", "Pregunta1")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta1", "Descripcion_Pregunta1")
            tableMapping.ColumnMappings.Add("Pregunta2", "Pregunta2")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta2", "Descripcion_Pregunta2")
            tableMapping.ColumnMappings.Add("Pregunta3", "Pregunta3")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta3", "Descripcion_Pregunta3")
            tableMapping.ColumnMappings.Add("Pregunta4", "Pregunta4")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta4", "Descripcion_Pregunta4")
            tableMapping.ColumnMappings.Add("Pregunta5", "Pregunta5")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta5", "Descripcion_Pregunta5")
            tableMapping.ColumnMappings.Add("Diseno_Etiquetas", "Diseno_Etiquetas")
            tableMapping.ColumnMappings.Add("TipoPrecio", "TipoPrecio")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Activacion", "Digito_Inicial_Activacion")
            tableMapping.ColumnMappings.Add("Digito_Final_Activacion", "Digito_Final_Activacion")
            tableMapping.ColumnMappings.Add("Cadena_Activacion", "Cadena_Activacion")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Unidades", "Digito_Inicial_Unidades")
            tableMapping.ColumnMappings.Add("Digito_Final_Unidades", "Digito_Final_Unidades")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Articulo", "Digito_Inicial_Articulo")
            tableMapping.ColumnMappings.Add("Digito_Final_Articulos", "Digito_Final_Articulos")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Importe", "Digito_Inicial_Importe")
            tableMapping.ColumnMappings.Add("Digito_Final_Importe", "Digito_Final_Importe")
            tableMapping.ColumnMappings.Add("Impresora", "Impresora")
            tableMapping.ColumnMappings.Add("EAN_13", "EAN_13")
            tableMapping.ColumnMappings.Add("UsarImporteUnitarioEnTotal", "UsarImporteUnitarioEnTotal")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Perfil_DeEmpaquetado] WHERE (([Perfil] = @Original_Perfil) AND ([Des"& _ 
                "cripcion] = @Original_Descripcion) AND ([Fecha_Caducidad] = @Original_Fecha_Cadu"& _ 
                "cidad) AND ([Caducidad] = @Original_Caducidad) AND ([Fecha_Consumo_Pref] = @Orig"& _ 
                "inal_Fecha_Consumo_Pref) AND ([Consumo_Pref] = @Original_Consumo_Pref) AND ([Fec"& _ 
                "ha_Envasado] = @Original_Fecha_Envasado) AND ([Fecha_Produccion] = @Original_Fec"& _ 
                "ha_Produccion) AND ([Lugar_Despiece] = @Original_Lugar_Despiece) AND ([Ruta] = @"& _ 
                "Original_Ruta) AND ([Lote] = @Original_Lote) AND ([Pregunta1] = @Original_Pregunt"& _ 
                "a1) AND ([Descripcion_Pregunta1] = @Original_Descripcion_Pregunta1) AND ([Pregunt"& _ 
                "a2] = @Original_Pregunta2) AND ([Descripcion_Pregunta2] = @Original_Descripcion_P"& _ 
                "regunta2) AND ([Pregunta3] = @Original_Pregunta3) AND ([Descripcion_Pregunta3] ="& _ 
                " @Original_Descripcion_Pregunta3) AND ([Pregunta4] = @Original_Pregunta4) AND ([D"& _ 
                "escripcion_Pregunta4] = @Original_Descripcion_Pregunta4) AND ([Pregunta5] = @Ori"& _ 
                "ginal_Pregunta5) AND ([Descripcion_Pregunta5] = @Original_Descripcion_Pregunta5) "& _ 
                "AND ([Diseno_Etiquetas] = @Original_Diseno_Etiquetas) AND ([TipoPrecio] = @Origi"& _ 
                "nal_TipoPrecio) AND ([Digito_Inicial_Activacion] = @Original_Digito_Inicial_Activ"& _ 
                "acion) AND ([Digito_Final_Activacion] = @Original_Digito_Final_Activacion) AND ("& _ 
                "[Cadena_Activacion] = @Original_Cadena_Activacion) AND ([Digito_Inicial_Unidades]"& _ 
                " = @Original_Digito_Inicial_Unidades) AND ([Digito_Final_Unidades] = @Original_D"& _ 
                "igito_Final_Unidades) AND ([Digito_Inicial_Articulo] = @Original_Digito_Inicial_A"& _ 
                "rticulo) AND ([Digito_Final_Articulos] = @Original_Digito_Final_Articulos) AND (["& _ 
                "Digito_Inicial_Importe] = @Original_Digito_Inicial_Importe) AND ([Digito_Final_Im"& _ 
                "porte] = @Original_Digito_Final_Importe) AND ([Impresora] = @Original_Impresora) "& _ 
                "AND ([EAN_13] = @Original_EAN_13) AND ([UsarImporteUnitarioEnTotal] = @Original_U"& _ 
                "sarImporteUnitarioEnTotal))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Envasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Produccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lugar_Despiece", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_Despiece", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Etiquetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Etiquetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EAN_13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EAN_13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsarImporteUnitarioEnTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarImporteUnitarioEnTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Perfil_DeEmpaquetado] ([Perfil], [Descripcion], [Fecha_Caducidad], ["& _ 
                "Caducidad], [Fecha_Consumo_Pref], [Consumo_Pref], [Fecha_Envasado], [Fecha_Produ"& _ 
                "ccion], [Lugar_Despiece], [Ruta], [Lote], [Pregunta1], [Descripcion_Pregunta1], "& _ 
                "[Pregunta2], [Descripcion_Pregunta2], [Pregunta3], [Descripcion_Pregunta3], [Pre"& _ 
                "gunta4], [Descripcion_Pregunta4], [Pregunta5], [Descripcion_Pregunta5], [Diseno_"& _ 
                "Etiquetas], [TipoPrecio], [Digito_Inicial_Activacion], [Digito_Final_Activacion]"& _ 
                ", [Cadena_Activacion], [Digito_Inicial_Unidades], [Digito_Final_Unidades], [Digi"& _ 
                "to_Inicial_Articulo], [Digito_Final_Articulos], [Digito_Inicial_Importe], [Digito"& _ 
                "_Final_Importe], [Impresora], [EAN_13], [UsarImporteUnitarioEnTotal]) VALUES (@P"& _ 
                "erfil, @Descripcion, @Fecha_Caducidad, @Caducidad, @Fecha_Consumo_Pref, @Consumo"& _ 
                "_Pref, @Fecha_Envasado, @Fecha_Produccion, @Lugar_Despiece, @Ruta, @Lote, @Pregu"& _ 
                "nta1, @Descripcion_Pregunta1, @Pregunta2, @Descripcion_Pregunta2, @Pregunta3, @D"& _ 
                "escripcion_Pregunta3, @Pregunta4, @Descripcion_Pregunta4, @Pregunta5, @Descripci"& _ 
                "on_Pregunta5, @Diseno_Etiquetas, @TipoPrecio, @Digito_Inicial_Activacion, @Digito"& _ 
                "_Final_Activacion, @Cadena_Activacion, @Digito_Inicial_Unidades, @Digito_Final_U"& _ 
                "nidades, @Digito_Inicial_Articulo, @Digito_Final_Articulos, @Digito_Inicial_Impor"& _ 
                "te, @Digito_Final_Importe, @Impresora, @EAN_13, @UsarImporteUnitarioEnTotal);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perfil, Desc"& _ 
                "ripcion, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Env"& _ 
                "asado, Fecha_Produccion, Lugar_Despiece, Ruta, Lote, Pregunta1, Descripcion_Preg"& _ 
                "unta1, Pregunta2, Descripcion_Pregunta2, Pregunta3, Descripcion_Pregunta3, Pregu"& _ 
                "nta4, Descripcion_Pregunta4, Pregunta5, Descripcion_Pregunta5, Diseno_Etiquetas,"& _ 
                " TipoPrecio, Digito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacio"& _ 
                "n, Digito_Inicial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digit"& _ 
                "o_Final_Articulos, Digito_Inicial_Importe, Digito_Final_Importe, Impresora, EAN_1"& _ 
                "3, UsarImporteUnitarioEnTotal FROM Perfil_DeEmpaquetado WHERE (Perfil = @Perfil)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Envasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Produccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lugar_Despiece", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_Despiece", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Etiquetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Etiquetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EAN_13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EAN_13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsarImporteUnitarioEnTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarImporteUnitarioEnTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Perfil_DeEmpaquetado] SET [Perfil] = @Perfil, [Descripcion] = @Descripcio"& _ 
                "n, [Fecha_Caducidad] = @Fecha_Caducidad, [Caducidad] = @Caducidad, [Fecha_Consum"& _ 
                "o_Pref] = @Fecha_Consumo_Pref, [Consumo_Pref] = @Consumo_Pref, [Fecha_Envasado]"& _ 
                " = @Fecha_Envasado, [Fecha_Produccion] = @Fecha_Produccion, [Lugar_Despiece] = @"& _ 
                "Lugar_Despiece, [Ruta] = @Ruta, [Lote] = @Lote, [Pregunta1] = @Pregunta1, [Descr"& _ 
                "ipcion_Pregunta1] = @Descripcion_Pregunta1, [Pregunta2] = @Pregunta2, [Descripci"& _ 
                "on_Pregunta2] = @Descripcion_Pregunta2, [Pregunta3] = @Pregunta3, [Descripcion_Pr"& _ 
                "egunta3] = @Descripcion_Pregunta3, [Pregunta4] = @Pregunta4, [Descripcion_Pregunt"& _ 
                "a4] = @Descripcion_Pregunta4, [Pregunta5] = @Pregunta5, [Descripcion_Pregunta5] ="& _ 
                " @Descripcion_Pregunta5, [Diseno_Etiquetas] = @Diseno_Etiquetas, [TipoPrecio] = @"& _ 
                "TipoPrecio, [Digito_Inicial_Activacion] = @Digito_Inicial_Activacion, [Digito_Fin"& _ 
                "al_Activacion] = @Digito_Final_Activacion, [Cadena_Activacion] = @Cadena_Activaci"& _ 
                "on, [Digito_Inicial_Unidades] = @Digito_Inicial_Unidades, [Digito_Final_Unidades]"& _ 
                " = @Digito_Final_Unidades, [Digito_Inicial_Articulo] = @Digito_Inicial_Articulo, "& _ 
                "[Digito_Final_Articulos] = @Digito_Final_Articulos, [Digito_Inicial_Importe] = @"& _ 
                "Digito_Inicial_Importe, [Digito_Final_Importe] = @Digito_Final_Importe, [Impresor"& _ 
                "a] = @Impresora, [EAN_13] = @EAN_13, [UsarImporteUnitarioEnTotal] = @UsarImporteU"& _ 
                "nitarioEnTotal WHERE (([Perfil] = @Original_Perfil) AND ([Descripcion] = @Origina"& _ 
                "l_Descripcion) AND ([Fecha_Caducidad] = @Original_Fecha_Caducidad) AND ([Caducida"& _ 
                "d] = @Original_Caducidad) AND ([Fecha_Consumo_Pref] = @Original_Fecha_Consumo_Pre"& _ 
                "f) AND ([Consumo_Pref] = @Original_Consumo_Pref) AND ([Fecha_Envasado] = @Origina"& _ 
                "l_Fecha_Envasado) AND ([Fecha_Produccion] = @Original_Fecha_Produccion) AND ([Lug"& _ 
                "ar_Despiece] = @Original_Lugar_Despiece) AND ([Ruta] = @Original_Ruta) AND ([Lote"& _ 
                "] = @Original_Lote) AND ([Pregunta1] = @Original_Pregunta1) AND ([Descripcion_Pre"& _ 
                "gunta1] = @Original_Descripcion_Pregunta1) AND ([Pregunta2] = @Original_Pregunta2"& _ 
                ") AND ([Descripcion_Pregunta2] = @Original_Descripcion_Pregunta2) AND ([Pregunta"& _ 
                "3] = @Original_Pregunta3) AND ([Descripcion_Pregunta3] = @Original_Descripcion_Pr"& _ 
                "egunta3) AND ([Pregunta4] = @Original_Pregunta4) AND ([Descripcion_Pregunta4] = @"& _ 
                "Original_Descripcion_Pregunta4) AND ([Pregunta5] = @Original_Pregunta5) AND ([Des"& _ 
                "cripcion_Pregunta5] = @Original_Descripcion_Pregunta5) AND ([Diseno_Etiquetas] = "& _ 
                "@Original_Diseno_Etiquetas) AND ([TipoPrecio] = @Original_TipoPrecio) AND ([Digit"& _ 
                "o_Inicial_Activacion] = @Original_Digito_Inicial_Activacion) AND ([Digito_Final_A"& _ 
                "ctivacion] = @Original_Digito_Final_Activacion) AND ([Cadena_Activacion] = @Origi"& _ 
                "nal_Cadena_Activacion) AND ([Digito_Inicial_Unidades] = @Original_Digito_Inicial_"& _ 
                "Unidades) AND ([Digito_Final_Unidades] = @Original_Digito_Final_Unidades) AND ([D"& _ 
                "igito_Inicial_Articulo] = @Original_Digito_Inicial_Articulo) AND ([Digito_Final_A"& _ 
                "rticulos] = @Original_Digito_Final_Articulos) AND ([Digito_Inicial_Importe] = @Or"& _ 
                "iginal_Digito_Inicial_Importe) AND ([Digito_Final_Importe] = @Original_Digito_Fin"& _ 
                "al_Importe) AND ([Impresora] = @Original_Impresora) AND ([EAN_13] = @Original_EAN"& _ 
                "_13) AND ([UsarImporteUnitarioEnTotal] = @Original_UsarImporteUnitarioEnTotal));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perf"& _ 
                "il, Descripcion, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, F"& _ 
                "echa_Envasado, Fecha_Produccion, Lugar_Despiece, Ruta, Lote, Pregunta1, Descripci"& _ 
                "on_Pregunta1, Pregunta2, Descripcion_Pregunta2, Pregunta3, Descripcion_Pregunta3,"& _ 
                " Pregunta4, Descripcion_Pregunta4, Pregunta5, Descripcion_Pregunta5, Diseno_Etiqu"& _ 
                "etas, TipoPrecio, Digito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Acti"& _ 
                "vacion, Digito_Inicial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, "& _ 
                "Digito_Final_Articulos, Digito_Inicial_Importe, Digito_Final_Importe, Impresora,"& _ 
                " EAN_13, UsarImporteUnitarioEnTotal FROM Perfil_DeEmpaquetado WHERE (Perfil = @Per"& _ 
                "fil)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Envasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Produccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lugar_Despiece", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_Despiece", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Etiquetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Etiquetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EAN_13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EAN_13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsarImporteUnitarioEnTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarImporteUnitarioEnTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Envasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Produccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lugar_Despiece", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_Despiece", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Etiquetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Etiquetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EAN_13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EAN_13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsarImporteUnitarioEnTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarImporteUnitarioEnTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Perfil, Descripcion, Fecha_Caducidad, Caducidad, Fecha_Consumo_"& _ 
                "Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_Despiece, Ruta, Lote"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Pregunta1, Descripcion_Pregunta1, Pregun"& _ 
                "ta2, Descripcion_Pregunta2, Pregunta3, Descripcion_Pregunta3, Pregunta4, Descrip"& _ 
                "cion_Pregunta4, Pregunta5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Descripcion_Pregunta5"& _ 
                ", Diseno_Etiquetas, TipoPrecio, Digito_Inicial_Activacion, Digito_Final_Activacio"& _ 
                "n, Cadena_Activacion, Digito_Inicial_Unidades, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Digito_I"& _ 
                "nicial_Importe, Digito_Final_Importe, Impresora, EAN_13, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Us"& _ 
                "arImporteUnitarioEnTotal"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Perfil_DeEmpaquetado"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPerfilDeEmpaquetado.Perfil_DeEmpaquetadoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPerfilDeEmpaquetado.Perfil_DeEmpaquetadoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPerfilDeEmpaquetado.Perfil_DeEmpaquetadoDataTable = New DsPerfilDeEmpaquetado.Perfil_DeEmpaquetadoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPerfilDeEmpaquetado.Perfil_DeEmpaquetadoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPerfilDeEmpaquetado) As Integer
            Return Me.Adapter.Update(dataSet, "Perfil_DeEmpaquetado")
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
        Public Overloads Overridable Function Delete(ByVal Original_Perfil As Decimal, ByVal Original_Descripcion As String, ByVal Original_Fecha_Caducidad As Boolean, ByVal Original_Caducidad As Boolean, ByVal Original_Fecha_Consumo_Pref As Boolean, ByVal Original_Consumo_Pref As Boolean, ByVal Original_Fecha_Envasado As Boolean, ByVal Original_Fecha_Produccion As Boolean, ByVal Original_Lugar_Despiece As Boolean, ByVal Original_Ruta As Boolean, ByVal Original_Lote As Boolean, ByVal Original_Pregunta1 As Boolean, ByVal Original_Descripcion_Pregunta1 As String, ByVal Original_Pregunta2 As Boolean, ByVal Original_Descripcion_Pregunta2 As String, ByVal Original_Pregunta3 As Boolean, ByVal Original_Descripcion_Pregunta3 As String, ByVal Original_Pregunta4 As Boolean, ByVal Original_Descripcion_Pregunta4 As String, ByVal Original_Pregunta5 As Boolean, ByVal Original_Descripcion_Pregunta5 As String, ByVal Original_Diseno_Etiquetas As String, ByVal Original_TipoPrecio As Decimal, ByVal Original_Digito_Inicial_Activacion As Decimal, ByVal Original_Digito_Final_Activacion As Decimal, ByVal Original_Cadena_Activacion As String, ByVal Original_Digito_Inicial_Unidades As Decimal, ByVal Original_Digito_Final_Unidades As Decimal, ByVal Original_Digito_Inicial_Articulo As Decimal, ByVal Original_Digito_Final_Articulos As Decimal, ByVal Original_Digito_Inicial_Importe As Decimal, ByVal Original_Digito_Final_Importe As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_EAN_13 As Boolean, ByVal Original_UsarImporteUnitarioEnTotal As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Perfil,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha_Caducidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Caducidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Consumo_Pref,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Consumo_Pref,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Fecha_Envasado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Fecha_Produccion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Lugar_Despiece,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Ruta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Lote,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Pregunta1,Boolean)
            If (Original_Descripcion_Pregunta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta1")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descripcion_Pregunta1,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Pregunta2,Boolean)
            If (Original_Descripcion_Pregunta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta2")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Descripcion_Pregunta2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Pregunta3,Boolean)
            If (Original_Descripcion_Pregunta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta3")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Descripcion_Pregunta3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Pregunta4,Boolean)
            If (Original_Descripcion_Pregunta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta4")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Descripcion_Pregunta4,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Pregunta5,Boolean)
            If (Original_Descripcion_Pregunta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta5")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Descripcion_Pregunta5,String)
            End If
            If (Original_Diseno_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Etiquetas")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Diseno_Etiquetas,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_TipoPrecio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Digito_Inicial_Activacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Digito_Final_Activacion,Decimal)
            If (Original_Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Cadena_Activacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Digito_Inicial_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Digito_Final_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Digito_Inicial_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Digito_Final_Articulos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Digito_Inicial_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Digito_Final_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Impresora,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_EAN_13,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_UsarImporteUnitarioEnTotal,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Perfil As Decimal, ByVal Descripcion As String, ByVal Fecha_Caducidad As Boolean, ByVal Caducidad As Boolean, ByVal Fecha_Consumo_Pref As Boolean, ByVal Consumo_Pref As Boolean, ByVal Fecha_Envasado As Boolean, ByVal Fecha_Produccion As Boolean, ByVal Lugar_Despiece As Boolean, ByVal Ruta As Boolean, ByVal Lote As Boolean, ByVal Pregunta1 As Boolean, ByVal Descripcion_Pregunta1 As String, ByVal Pregunta2 As Boolean, ByVal Descripcion_Pregunta2 As String, ByVal Pregunta3 As Boolean, ByVal Descripcion_Pregunta3 As String, ByVal Pregunta4 As Boolean, ByVal Descripcion_Pregunta4 As String, ByVal Pregunta5 As Boolean, ByVal Descripcion_Pregunta5 As String, ByVal Diseno_Etiquetas As String, ByVal TipoPrecio As Decimal, ByVal Digito_Inicial_Activacion As Decimal, ByVal Digito_Final_Activacion As Decimal, ByVal Cadena_Activacion As String, ByVal Digito_Inicial_Unidades As Decimal, ByVal Digito_Final_Unidades As Decimal, ByVal Digito_Inicial_Articulo As Decimal, ByVal Digito_Final_Articulos As Decimal, ByVal Digito_Inicial_Importe As Decimal, ByVal Digito_Final_Importe As Decimal, ByVal Impresora As Decimal, ByVal EAN_13 As Boolean, ByVal UsarImporteUnitarioEnTotal As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha_Caducidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Caducidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Consumo_Pref,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Consumo_Pref,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fecha_Envasado,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Fecha_Produccion,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Lugar_Despiece,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Ruta,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Lote,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Pregunta1,Boolean)
            If (Descripcion_Pregunta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta1")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Descripcion_Pregunta1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Pregunta2,Boolean)
            If (Descripcion_Pregunta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta2")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Descripcion_Pregunta2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Pregunta3,Boolean)
            If (Descripcion_Pregunta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta3")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Descripcion_Pregunta3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Pregunta4,Boolean)
            If (Descripcion_Pregunta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta4")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Descripcion_Pregunta4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Pregunta5,Boolean)
            If (Descripcion_Pregunta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta5")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Descripcion_Pregunta5,String)
            End If
            If (Diseno_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Etiquetas")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Diseno_Etiquetas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(TipoPrecio,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Digito_Inicial_Activacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Digito_Final_Activacion,Decimal)
            If (Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Cadena_Activacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Digito_Inicial_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Digito_Final_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Digito_Inicial_Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Digito_Final_Articulos,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Digito_Inicial_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Digito_Final_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Impresora,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(EAN_13,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(UsarImporteUnitarioEnTotal,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Perfil As Decimal, ByVal Descripcion As String, ByVal Fecha_Caducidad As Boolean, ByVal Caducidad As Boolean, ByVal Fecha_Consumo_Pref As Boolean, ByVal Consumo_Pref As Boolean, ByVal Fecha_Envasado As Boolean, ByVal Fecha_Produccion As Boolean, ByVal Lugar_Despiece As Boolean, ByVal Ruta As Boolean, ByVal Lote As Boolean, ByVal Pregunta1 As Boolean, ByVal Descripcion_Pregunta1 As String, ByVal Pregunta2 As Boolean, ByVal Descripcion_Pregunta2 As String, ByVal Pregunta3 As Boolean, ByVal Descripcion_Pregunta3 As String, ByVal Pregunta4 As Boolean, ByVal Descripcion_Pregunta4 As String, ByVal Pregunta5 As Boolean, ByVal Descripcion_Pregunta5 As String, ByVal Diseno_Etiquetas As String, ByVal TipoPrecio As Decimal, ByVal Digito_Inicial_Activacion As Decimal, ByVal Digito_Final_Activacion As Decimal, ByVal Cadena_Activacion As String, ByVal Digito_Inicial_Unidades As Decimal, ByVal Digito_Final_Unidades As Decimal, ByVal Digito_Inicial_Articulo As Decimal, ByVal Digito_Final_Articulos As Decimal, ByVal Digito_Inicial_Importe As Decimal, ByVal Digito_Final_Importe As Decimal, ByVal Impresora As Decimal, ByVal EAN_13 As Boolean, ByVal UsarImporteUnitarioEnTotal As Boolean, ByVal Original_Perfil As Decimal, ByVal Original_Descripcion As String, ByVal Original_Fecha_Caducidad As Boolean, ByVal Original_Caducidad As Boolean, ByVal Original_Fecha_Consumo_Pref As Boolean, ByVal Original_Consumo_Pref As Boolean, ByVal Original_Fecha_Envasado As Boolean, ByVal Original_Fecha_Produccion As Boolean, ByVal Original_Lugar_Despiece As Boolean, ByVal Original_Ruta As Boolean, ByVal Original_Lote As Boolean, ByVal Original_Pregunta1 As Boolean, ByVal Original_Descripcion_Pregunta1 As String, ByVal Original_Pregunta2 As Boolean, ByVal Original_Descripcion_Pregunta2 As String, ByVal Original_Pregunta3 As Boolean, ByVal Original_Descripcion_Pregunta3 As String, ByVal Original_Pregunta4 As Boolean, ByVal Original_Descripcion_Pregunta4 As String, ByVal Original_Pregunta5 As Boolean, ByVal Original_Descripcion_Pregunta5 As String, ByVal Original_Diseno_Etiquetas As String, ByVal Original_TipoPrecio As Decimal, ByVal Original_Digito_Inicial_Activacion As Decimal, ByVal Original_Digito_Final_Activacion As Decimal, ByVal Original_Cadena_Activacion As String, ByVal Original_Digito_Inicial_Unidades As Decimal, ByVal Original_Digito_Final_Unidades As Decimal, ByVal Original_Digito_Inicial_Articulo As Decimal, ByVal Original_Digito_Final_Articulos As Decimal, ByVal Original_Digito_Inicial_Importe As Decimal, ByVal Original_Digito_Final_Importe As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_EAN_13 As Boolean, ByVal Original_UsarImporteUnitarioEnTotal As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha_Caducidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Caducidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Consumo_Pref,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Consumo_Pref,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Fecha_Envasado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Fecha_Produccion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Lugar_Despiece,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Ruta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Lote,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Pregunta1,Boolean)
            If (Descripcion_Pregunta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta1")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Descripcion_Pregunta1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Pregunta2,Boolean)
            If (Descripcion_Pregunta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta2")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Descripcion_Pregunta2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Pregunta3,Boolean)
            If (Descripcion_Pregunta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta3")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Descripcion_Pregunta3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Pregunta4,Boolean)
            If (Descripcion_Pregunta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta4")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Descripcion_Pregunta4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Pregunta5,Boolean)
            If (Descripcion_Pregunta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta5")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Descripcion_Pregunta5,String)
            End If
            If (Diseno_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Etiquetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Diseno_Etiquetas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(TipoPrecio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Digito_Inicial_Activacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Digito_Final_Activacion,Decimal)
            If (Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Cadena_Activacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Digito_Inicial_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Digito_Final_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Digito_Inicial_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Digito_Final_Articulos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Digito_Inicial_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Digito_Final_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Impresora,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(EAN_13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(UsarImporteUnitarioEnTotal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Perfil,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Fecha_Caducidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Caducidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Fecha_Consumo_Pref,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Consumo_Pref,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Fecha_Envasado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Fecha_Produccion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Lugar_Despiece,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Ruta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Lote,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Pregunta1,Boolean)
            If (Original_Descripcion_Pregunta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta1")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Descripcion_Pregunta1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Pregunta2,Boolean)
            If (Original_Descripcion_Pregunta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta2")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Descripcion_Pregunta2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Pregunta3,Boolean)
            If (Original_Descripcion_Pregunta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta3")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Descripcion_Pregunta3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Pregunta4,Boolean)
            If (Original_Descripcion_Pregunta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta4")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Descripcion_Pregunta4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Pregunta5,Boolean)
            If (Original_Descripcion_Pregunta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta5")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Descripcion_Pregunta5,String)
            End If
            If (Original_Diseno_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Etiquetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Diseno_Etiquetas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_TipoPrecio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Digito_Inicial_Activacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Digito_Final_Activacion,Decimal)
            If (Original_Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Cadena_Activacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Digito_Inicial_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Digito_Final_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Digito_Inicial_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Digito_Final_Articulos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Digito_Inicial_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Digito_Final_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Impresora,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_EAN_13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_UsarImporteUnitarioEnTotal,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Fecha_Caducidad As Boolean, ByVal Caducidad As Boolean, ByVal Fecha_Consumo_Pref As Boolean, ByVal Consumo_Pref As Boolean, ByVal Fecha_Envasado As Boolean, ByVal Fecha_Produccion As Boolean, ByVal Lugar_Despiece As Boolean, ByVal Ruta As Boolean, ByVal Lote As Boolean, ByVal Pregunta1 As Boolean, ByVal Descripcion_Pregunta1 As String, ByVal Pregunta2 As Boolean, ByVal Descripcion_Pregunta2 As String, ByVal Pregunta3 As Boolean, ByVal Descripcion_Pregunta3 As String, ByVal Pregunta4 As Boolean, ByVal Descripcion_Pregunta4 As String, ByVal Pregunta5 As Boolean, ByVal Descripcion_Pregunta5 As String, ByVal Diseno_Etiquetas As String, ByVal TipoPrecio As Decimal, ByVal Digito_Inicial_Activacion As Decimal, ByVal Digito_Final_Activacion As Decimal, ByVal Cadena_Activacion As String, ByVal Digito_Inicial_Unidades As Decimal, ByVal Digito_Final_Unidades As Decimal, ByVal Digito_Inicial_Articulo As Decimal, ByVal Digito_Final_Articulos As Decimal, ByVal Digito_Inicial_Importe As Decimal, ByVal Digito_Final_Importe As Decimal, ByVal Impresora As Decimal, ByVal EAN_13 As Boolean, ByVal UsarImporteUnitarioEnTotal As Boolean, ByVal Original_Perfil As Decimal, ByVal Original_Descripcion As String, ByVal Original_Fecha_Caducidad As Boolean, ByVal Original_Caducidad As Boolean, ByVal Original_Fecha_Consumo_Pref As Boolean, ByVal Original_Consumo_Pref As Boolean, ByVal Original_Fecha_Envasado As Boolean, ByVal Original_Fecha_Produccion As Boolean, ByVal Original_Lugar_Despiece As Boolean, ByVal Original_Ruta As Boolean, ByVal Original_Lote As Boolean, ByVal Original_Pregunta1 As Boolean, ByVal Original_Descripcion_Pregunta1 As String, ByVal Original_Pregunta2 As Boolean, ByVal Original_Descripcion_Pregunta2 As String, ByVal Original_Pregunta3 As Boolean, ByVal Original_Descripcion_Pregunta3 As String, ByVal Original_Pregunta4 As Boolean, ByVal Original_Descripcion_Pregunta4 As String, ByVal Original_Pregunta5 As Boolean, ByVal Original_Descripcion_Pregunta5 As String, ByVal Original_Diseno_Etiquetas As String, ByVal Original_TipoPrecio As Decimal, ByVal Original_Digito_Inicial_Activacion As Decimal, ByVal Original_Digito_Final_Activacion As Decimal, ByVal Original_Cadena_Activacion As String, ByVal Original_Digito_Inicial_Unidades As Decimal, ByVal Original_Digito_Final_Unidades As Decimal, ByVal Original_Digito_Inicial_Articulo As Decimal, ByVal Original_Digito_Final_Articulos As Decimal, ByVal Original_Digito_Inicial_Importe As Decimal, ByVal Original_Digito_Final_Importe As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_EAN_13 As Boolean, ByVal Original_UsarImporteUnitarioEnTotal As Boolean) As Integer
            Return Me.Update(Original_Perfil, Descripcion, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_Despiece, Ruta, Lote, Pregunta1, Descripcion_Pregunta1, Pregunta2, Descripcion_Pregunta2, Pregunta3, Descripcion_Pregunta3, Pregunta4, Descripcion_Pregunta4, Pregunta5, Descripcion_Pregunta5, Diseno_Etiquetas, TipoPrecio, Digito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Digito_Inicial_Importe, Digito_Final_Importe, Impresora, EAN_13, UsarImporteUnitarioEnTotal, Original_Perfil, Original_Descripcion, Original_Fecha_Caducidad, Original_Caducidad, Original_Fecha_Consumo_Pref, Original_Consumo_Pref, Original_Fecha_Envasado, Original_Fecha_Produccion, Original_Lugar_Despiece, Original_Ruta, Original_Lote, Original_Pregunta1, Original_Descripcion_Pregunta1, Original_Pregunta2, Original_Descripcion_Pregunta2, Original_Pregunta3, Original_Descripcion_Pregunta3, Original_Pregunta4, Original_Descripcion_Pregunta4, Original_Pregunta5, Original_Descripcion_Pregunta5, Original_Diseno_Etiquetas, Original_TipoPrecio, Original_Digito_Inicial_Activacion, Original_Digito_Final_Activacion, Original_Cadena_Activacion, Original_Digito_Inicial_Unidades, Original_Digito_Final_Unidades, Original_Digito_Inicial_Articulo, Original_Digito_Final_Articulos, Original_Digito_Inicial_Importe, Original_Digito_Final_Importe, Original_Impresora, Original_EAN_13, Original_UsarImporteUnitarioEnTotal)
        End Function
    End Class
    
End Namespace
