Option Strict Off
Option Explicit On

Namespace DsTerminalesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Terminales_HoraFelizTableAdapter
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
            tableMapping.DataSetTable = "Terminales_HoraFeliz"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Tramo1_Hora1", "Tramo1_Hora1")
            tableMapping.ColumnMappings.Add("Tramo1_Hora2", "Tramo1_Hora2")
            tableMapping.ColumnMappings.Add("Tipo_Precio1", "Tipo_Precio1")
            tableMapping.ColumnMappings.Add("Tramo2_Hora1", "Tramo2_Hora1")
            tableMapping.ColumnMappings.Add("Tramo2_Hora2", "Tramo2_Hora2")
            tableMapping.ColumnMappings.Add("Tipo_Precio2", "Tipo_Precio2")
            tableMapping.ColumnMappings.Add("Tramo3_Hora1", "Tramo3_Hora1")
            tableMapping.ColumnMappings.Add("Tramo3_Hora2", "Tramo3_Hora2")
            tableMapping.ColumnMappings.Add("Tipo_Precio3", "Tipo_Precio3")
            tableMapping.ColumnMappings.Add("Tramo4_Hora1", "Tramo4_Hora1")
            tableMapping.ColumnMappings.Add("Tramo4_Hora2", "Tramo4_Hora2")
            tableMapping.ColumnMappings.Add("Tipo_Precio4", "Tipo_Precio4")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Terminales_HoraFeliz] WHERE (([Codigo] = @Original_Codigo) AND ([Li"& _ 
                "nea] = @Original_Linea) AND ([Descripcion] = @Original_Descripcion) AND ([Tramo1"& _ 
                "_Hora1] = @Original_Tramo1_Hora1) AND ([Tramo1_Hora2] = @Original_Tramo1_Hora2) "& _ 
                "AND ([Tipo_Precio1] = @Original_Tipo_Precio1) AND ([Tramo2_Hora1] = @Original_Tr"& _ 
                "amo2_Hora1) AND ([Tramo2_Hora2] = @Original_Tramo2_Hora2) AND ([Tipo_Precio2] = "& _ 
                "@Original_Tipo_Precio2) AND ([Tramo3_Hora1] = @Original_Tramo3_Hora1) AND ([Tram"& _ 
                "o3_Hora2] = @Original_Tramo3_Hora2) AND ([Tipo_Precio3] = @Original_Tipo_Precio3"& _ 
                ") AND ([Tramo4_Hora1] = @Original_Tramo4_Hora1) AND ([Tramo4_Hora2] = @Original_"& _ 
                "Tramo4_Hora2) AND ([Tipo_Precio4] = @Original_Tipo_Precio4))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo1_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo1_Hora1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo1_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo1_Hora2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo2_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo2_Hora1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo2_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo2_Hora2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo3_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo3_Hora1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo3_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo3_Hora2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo4_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo4_Hora1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo4_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo4_Hora2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Terminales_HoraFeliz] ([Codigo], [Linea], [Descripcion], [Tramo1_Ho"& _ 
                "ra1], [Tramo1_Hora2], [Tipo_Precio1], [Tramo2_Hora1], [Tramo2_Hora2], [Tipo_Prec"& _ 
                "io2], [Tramo3_Hora1], [Tramo3_Hora2], [Tipo_Precio3], [Tramo4_Hora1], [Tramo4_Ho"& _ 
                "ra2], [Tipo_Precio4]) VALUES (@Codigo, @Linea, @Descripcion, @Tramo1_Hora1, @Tra"& _ 
                "mo1_Hora2, @Tipo_Precio1, @Tramo2_Hora1, @Tramo2_Hora2, @Tipo_Precio2, @Tramo3_H"& _ 
                "ora1, @Tramo3_Hora2, @Tipo_Precio3, @Tramo4_Hora1, @Tramo4_Hora2, @Tipo_Precio4)"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Descripcion, Tramo1_Hora1,"& _ 
                " Tramo1_Hora2, Tipo_Precio1, Tramo2_Hora1, Tramo2_Hora2, Tipo_Precio2, Tramo3_Hora1"& _ 
                ", Tramo3_Hora2, Tipo_Precio3, Tramo4_Hora1, Tramo4_Hora2, Tipo_Precio4 FROM Termi"& _ 
                "nales_HoraFeliz WHERE (Codigo = @Codigo) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo1_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo1_Hora1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo1_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo1_Hora2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo2_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo2_Hora1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo2_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo2_Hora2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo3_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo3_Hora1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo3_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo3_Hora2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo4_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo4_Hora1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo4_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo4_Hora2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Terminales_HoraFeliz] SET [Codigo] = @Codigo, [Linea] = @Linea, [Descrip"& _ 
                "cion] = @Descripcion, [Tramo1_Hora1] = @Tramo1_Hora1, [Tramo1_Hora2] = @Tramo1_H"& _ 
                "ora2, [Tipo_Precio1] = @Tipo_Precio1, [Tramo2_Hora1] = @Tramo2_Hora1, [Tramo2_Ho"& _ 
                "ra2] = @Tramo2_Hora2, [Tipo_Precio2] = @Tipo_Precio2, [Tramo3_Hora1] = @Tramo3_H"& _ 
                "ora1, [Tramo3_Hora2] = @Tramo3_Hora2, [Tipo_Precio3] = @Tipo_Precio3, [Tramo4_Hor"& _ 
                "a1] = @Tramo4_Hora1, [Tramo4_Hora2] = @Tramo4_Hora2, [Tipo_Precio4] = @Tipo_Preci"& _ 
                "o4 WHERE (([Codigo] = @Original_Codigo) AND ([Linea] = @Original_Linea) AND ([De"& _ 
                "scripcion] = @Original_Descripcion) AND ([Tramo1_Hora1] = @Original_Tramo1_Hora1)"& _ 
                " AND ([Tramo1_Hora2] = @Original_Tramo1_Hora2) AND ([Tipo_Precio1] = @Original_T"& _ 
                "ipo_Precio1) AND ([Tramo2_Hora1] = @Original_Tramo2_Hora1) AND ([Tramo2_Hora2] ="& _ 
                " @Original_Tramo2_Hora2) AND ([Tipo_Precio2] = @Original_Tipo_Precio2) AND ([Tra"& _ 
                "mo3_Hora1] = @Original_Tramo3_Hora1) AND ([Tramo3_Hora2] = @Original_Tramo3_Hora"& _ 
                "2) AND ([Tipo_Precio3] = @Original_Tipo_Precio3) AND ([Tramo4_Hora1] = @Original_"& _ 
                "Tramo4_Hora1) AND ([Tramo4_Hora2] = @Original_Tramo4_Hora2) AND ([Tipo_Precio4] ="& _ 
                " @Original_Tipo_Precio4));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Descrip"& _ 
                "cion, Tramo1_Hora1, Tramo1_Hora2, Tipo_Precio1, Tramo2_Hora1, Tramo2_Hora2, Tipo"& _ 
                "_Precio2, Tramo3_Hora1, Tramo3_Hora2, Tipo_Precio3, Tramo4_Hora1, Tramo4_Hora2, "& _ 
                "Tipo_Precio4 FROM Terminales_HoraFeliz WHERE (Codigo = @Codigo) AND (Linea = @Lin"& _ 
                "ea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo1_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo1_Hora1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo1_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo1_Hora2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo2_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo2_Hora1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo2_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo2_Hora2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo3_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo3_Hora1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo3_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo3_Hora2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo4_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo4_Hora1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tramo4_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo4_Hora2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo1_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo1_Hora1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo1_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo1_Hora2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo2_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo2_Hora1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo2_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo2_Hora2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo3_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo3_Hora1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo3_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo3_Hora2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo4_Hora1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo4_Hora1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tramo4_Hora2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tramo4_Hora2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Linea, Descripcion, Tramo1_Hora1, Tramo1_Hora2, Tipo_Precio1, Tram"& _ 
                "o2_Hora1, Tramo2_Hora2, Tipo_Precio2, Tramo3_Hora1, Tramo3_Hora2, Tipo_Precio3, "& _ 
                "Tramo4_Hora1, Tramo4_Hora2, Tipo_Precio4 FROM Terminales_HoraFeliz"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTerminales.Terminales_HoraFelizDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsTerminales.Terminales_HoraFelizDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsTerminales.Terminales_HoraFelizDataTable = New DsTerminales.Terminales_HoraFelizDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsTerminales.Terminales_HoraFelizDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsTerminales) As Integer
            Return Me.Adapter.Update(dataSet, "Terminales_HoraFeliz")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tramo1_Hora1 As Date, ByVal Original_Tramo1_Hora2 As Date, ByVal Original_Tipo_Precio1 As Decimal, ByVal Original_Tramo2_Hora1 As Date, ByVal Original_Tramo2_Hora2 As Date, ByVal Original_Tipo_Precio2 As Decimal, ByVal Original_Tramo3_Hora1 As Date, ByVal Original_Tramo3_Hora2 As Date, ByVal Original_Tipo_Precio3 As Decimal, ByVal Original_Tramo4_Hora1 As Date, ByVal Original_Tramo4_Hora2 As Date, ByVal Original_Tipo_Precio4 As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Tramo1_Hora1,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Tramo1_Hora2,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Tipo_Precio1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Tramo2_Hora1,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Tramo2_Hora2,Date)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Tipo_Precio2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tramo3_Hora1,Date)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Tramo3_Hora2,Date)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Tipo_Precio3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Tramo4_Hora1,Date)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Tramo4_Hora2,Date)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Tipo_Precio4,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String, ByVal Tramo1_Hora1 As Date, ByVal Tramo1_Hora2 As Date, ByVal Tipo_Precio1 As Decimal, ByVal Tramo2_Hora1 As Date, ByVal Tramo2_Hora2 As Date, ByVal Tipo_Precio2 As Decimal, ByVal Tramo3_Hora1 As Date, ByVal Tramo3_Hora2 As Date, ByVal Tipo_Precio3 As Decimal, ByVal Tramo4_Hora1 As Date, ByVal Tramo4_Hora2 As Date, ByVal Tipo_Precio4 As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tramo1_Hora1,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tramo1_Hora2,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tipo_Precio1,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Tramo2_Hora1,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Tramo2_Hora2,Date)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tipo_Precio2,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tramo3_Hora1,Date)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Tramo3_Hora2,Date)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Tipo_Precio3,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Tramo4_Hora1,Date)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Tramo4_Hora2,Date)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Tipo_Precio4,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String, ByVal Tramo1_Hora1 As Date, ByVal Tramo1_Hora2 As Date, ByVal Tipo_Precio1 As Decimal, ByVal Tramo2_Hora1 As Date, ByVal Tramo2_Hora2 As Date, ByVal Tipo_Precio2 As Decimal, ByVal Tramo3_Hora1 As Date, ByVal Tramo3_Hora2 As Date, ByVal Tipo_Precio3 As Decimal, ByVal Tramo4_Hora1 As Date, ByVal Tramo4_Hora2 As Date, ByVal Tipo_Precio4 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tramo1_Hora1 As Date, ByVal Original_Tramo1_Hora2 As Date, ByVal Original_Tipo_Precio1 As Decimal, ByVal Original_Tramo2_Hora1 As Date, ByVal Original_Tramo2_Hora2 As Date, ByVal Original_Tipo_Precio2 As Decimal, ByVal Original_Tramo3_Hora1 As Date, ByVal Original_Tramo3_Hora2 As Date, ByVal Original_Tipo_Precio3 As Decimal, ByVal Original_Tramo4_Hora1 As Date, ByVal Original_Tramo4_Hora2 As Date, ByVal Original_Tipo_Precio4 As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tramo1_Hora1,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tramo1_Hora2,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tipo_Precio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Tramo2_Hora1,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Tramo2_Hora2,Date)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Tipo_Precio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Tramo3_Hora1,Date)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Tramo3_Hora2,Date)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Tipo_Precio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Tramo4_Hora1,Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Tramo4_Hora2,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Tipo_Precio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Linea,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Tramo1_Hora1,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Tramo1_Hora2,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Tipo_Precio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Tramo2_Hora1,Date)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Tramo2_Hora2,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Tipo_Precio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Tramo3_Hora1,Date)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Tramo3_Hora2,Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Tipo_Precio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Tramo4_Hora1,Date)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Tramo4_Hora2,Date)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Tipo_Precio4,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Tramo1_Hora1 As Date, ByVal Tramo1_Hora2 As Date, ByVal Tipo_Precio1 As Decimal, ByVal Tramo2_Hora1 As Date, ByVal Tramo2_Hora2 As Date, ByVal Tipo_Precio2 As Decimal, ByVal Tramo3_Hora1 As Date, ByVal Tramo3_Hora2 As Date, ByVal Tipo_Precio3 As Decimal, ByVal Tramo4_Hora1 As Date, ByVal Tramo4_Hora2 As Date, ByVal Tipo_Precio4 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tramo1_Hora1 As Date, ByVal Original_Tramo1_Hora2 As Date, ByVal Original_Tipo_Precio1 As Decimal, ByVal Original_Tramo2_Hora1 As Date, ByVal Original_Tramo2_Hora2 As Date, ByVal Original_Tipo_Precio2 As Decimal, ByVal Original_Tramo3_Hora1 As Date, ByVal Original_Tramo3_Hora2 As Date, ByVal Original_Tipo_Precio3 As Decimal, ByVal Original_Tramo4_Hora1 As Date, ByVal Original_Tramo4_Hora2 As Date, ByVal Original_Tipo_Precio4 As Decimal) As Integer
            Return Me.Update(Original_Codigo, Original_Linea, Descripcion, Tramo1_Hora1, Tramo1_Hora2, Tipo_Precio1, Tramo2_Hora1, Tramo2_Hora2, Tipo_Precio2, Tramo3_Hora1, Tramo3_Hora2, Tipo_Precio3, Tramo4_Hora1, Tramo4_Hora2, Tipo_Precio4, Original_Codigo, Original_Linea, Original_Descripcion, Original_Tramo1_Hora1, Original_Tramo1_Hora2, Original_Tipo_Precio1, Original_Tramo2_Hora1, Original_Tramo2_Hora2, Original_Tipo_Precio2, Original_Tramo3_Hora1, Original_Tramo3_Hora2, Original_Tipo_Precio3, Original_Tramo4_Hora1, Original_Tramo4_Hora2, Original_Tipo_Precio4)
        End Function
    End Class
    
End Namespace
