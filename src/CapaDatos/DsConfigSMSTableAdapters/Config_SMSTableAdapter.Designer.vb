Option Strict Off
Option Explicit On

Namespace DsConfigSMSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_SMSTableAdapter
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
            tableMapping.DataSetTable = "Config_SMS"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Usuario", "Usuario")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("RemitentePersonalizado", "RemitentePersonalizado")
            tableMapping.ColumnMappings.Add("Remitente", "Remitente")
            tableMapping.ColumnMappings.Add("AcuseRecibo", "AcuseRecibo")
            tableMapping.ColumnMappings.Add("MailAcuse", "MailAcuse")
            tableMapping.ColumnMappings.Add("Telefono1", "Telefono1")
            tableMapping.ColumnMappings.Add("Telefono2", "Telefono2")
            tableMapping.ColumnMappings.Add("Telefono3", "Telefono3")
            tableMapping.ColumnMappings.Add("Telefono4", "Telefono4")
            tableMapping.ColumnMappings.Add("Telefono5", "Telefono5")
            tableMapping.ColumnMappings.Add("Saldo", "Saldo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_SMS] WHERE (([Codigo] = @Original_Codigo) AND ([Usuario] = @O"& _ 
                "riginal_Usuario) AND ([Password] = @Original_Password) AND ([RemitentePersonaliz"& _ 
                "ado] = @Original_RemitentePersonalizado) AND ([Remitente] = @Original_Remitente)"& _ 
                " AND ([AcuseRecibo] = @Original_AcuseRecibo) AND ([MailAcuse] = @Original_MailA"& _ 
                "cuse) AND ([Telefono1] = @Original_Telefono1) AND ([Telefono2] = @Original_Telef"& _ 
                "ono2) AND ([Telefono3] = @Original_Telefono3) AND ([Telefono4] = @Original_Telef"& _ 
                "ono4) AND ([Telefono5] = @Original_Telefono5) AND ([Saldo] = @Original_Saldo))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RemitentePersonalizado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemitentePersonalizado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remitente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remitente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcuseRecibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcuseRecibo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MailAcuse", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MailAcuse", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Saldo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Saldo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_SMS] ([Codigo], [Usuario], [Password], [RemitentePersonalizado"& _ 
                "], [Remitente], [AcuseRecibo], [MailAcuse], [Telefono1], [Telefono2], [Telefono3"& _ 
                "], [Telefono4], [Telefono5], [Saldo]) VALUES (@Codigo, @Usuario, @Password, @Rem"& _ 
                "itentePersonalizado, @Remitente, @AcuseRecibo, @MailAcuse, @Telefono1, @Telefono"& _ 
                "2, @Telefono3, @Telefono4, @Telefono5, @Saldo);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT Codigo, Usuario, Password, RemitentePersonalizado, Remitente, AcuseRecibo, Ma"& _ 
                "ilAcuse, Telefono1, Telefono2, Telefono3, Telefono4, Telefono5, Saldo FROM Confi"& _ 
                "g_SMS WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RemitentePersonalizado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemitentePersonalizado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remitente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remitente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcuseRecibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcuseRecibo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MailAcuse", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MailAcuse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Saldo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Saldo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_SMS] SET [Codigo] = @Codigo, [Usuario] = @Usuario, [Password] = @P"& _ 
                "assword, [RemitentePersonalizado] = @RemitentePersonalizado, [Remitente] = @Remi"& _ 
                "tente, [AcuseRecibo] = @AcuseRecibo, [MailAcuse] = @MailAcuse, [Telefono1] = @Te"& _ 
                "lefono1, [Telefono2] = @Telefono2, [Telefono3] = @Telefono3, [Telefono4] = @Tele"& _ 
                "fono4, [Telefono5] = @Telefono5, [Saldo] = @Saldo WHERE (([Codigo] = @Original_C"& _ 
                "odigo) AND ([Usuario] = @Original_Usuario) AND ([Password] = @Original_Password)"& _ 
                " AND ([RemitentePersonalizado] = @Original_RemitentePersonalizado) AND ([Remiten"& _ 
                "te] = @Original_Remitente) AND ([AcuseRecibo] = @Original_AcuseRecibo) AND ([Mai"& _ 
                "lAcuse] = @Original_MailAcuse) AND ([Telefono1] = @Original_Telefono1) AND ([Tele"& _ 
                "fono2] = @Original_Telefono2) AND ([Telefono3] = @Original_Telefono3) AND ([Tele"& _ 
                "fono4] = @Original_Telefono4) AND ([Telefono5] = @Original_Telefono5) AND ([Sald"& _ 
                "o] = @Original_Saldo));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Usuario, Password, Re"& _ 
                "mitentePersonalizado, Remitente, AcuseRecibo, MailAcuse, Telefono1, Telefono2, T"& _ 
                "elefono3, Telefono4, Telefono5, Saldo FROM Config_SMS WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RemitentePersonalizado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemitentePersonalizado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remitente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remitente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcuseRecibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcuseRecibo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MailAcuse", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MailAcuse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Saldo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Saldo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RemitentePersonalizado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemitentePersonalizado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remitente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remitente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcuseRecibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcuseRecibo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MailAcuse", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MailAcuse", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Saldo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Saldo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Usuario, Password, RemitentePersonalizado, Remitente, AcuseRecibo,"& _ 
                " MailAcuse, Telefono1, Telefono2, Telefono3, Telefono4, Telefono5, Saldo FROM Co"& _ 
                "nfig_SMS"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigSMS.Config_SMSDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigSMS.Config_SMSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigSMS.Config_SMSDataTable = New DsConfigSMS.Config_SMSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigSMS.Config_SMSDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigSMS) As Integer
            Return Me.Adapter.Update(dataSet, "Config_SMS")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Usuario As String, ByVal Original_Password As String, ByVal Original_RemitentePersonalizado As Boolean, ByVal Original_Remitente As String, ByVal Original_AcuseRecibo As Boolean, ByVal Original_MailAcuse As String, ByVal Original_Telefono1 As String, ByVal Original_Telefono2 As String, ByVal Original_Telefono3 As String, ByVal Original_Telefono4 As String, ByVal Original_Telefono5 As String, ByVal Original_Saldo As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Usuario,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Password,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_RemitentePersonalizado,Boolean)
            If (Original_Remitente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Remitente")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Remitente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AcuseRecibo,Boolean)
            If (Original_MailAcuse Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailAcuse")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_MailAcuse,String)
            End If
            If (Original_Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Telefono1,String)
            End If
            If (Original_Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Telefono2,String)
            End If
            If (Original_Telefono3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono3")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Telefono3,String)
            End If
            If (Original_Telefono4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono4")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Telefono4,String)
            End If
            If (Original_Telefono5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono5")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Telefono5,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Saldo,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Usuario As String, ByVal Password As String, ByVal RemitentePersonalizado As Boolean, ByVal Remitente As String, ByVal AcuseRecibo As Boolean, ByVal MailAcuse As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Telefono3 As String, ByVal Telefono4 As String, ByVal Telefono5 As String, ByVal Saldo As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Usuario,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Password,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(RemitentePersonalizado,Boolean)
            If (Remitente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remitente")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Remitente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(AcuseRecibo,Boolean)
            If (MailAcuse Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailAcuse")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MailAcuse,String)
            End If
            If (Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Telefono1,String)
            End If
            If (Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Telefono2,String)
            End If
            If (Telefono3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono3")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Telefono3,String)
            End If
            If (Telefono4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono4")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Telefono4,String)
            End If
            If (Telefono5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono5")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Telefono5,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Saldo,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Usuario As String, ByVal Password As String, ByVal RemitentePersonalizado As Boolean, ByVal Remitente As String, ByVal AcuseRecibo As Boolean, ByVal MailAcuse As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Telefono3 As String, ByVal Telefono4 As String, ByVal Telefono5 As String, ByVal Saldo As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Usuario As String, ByVal Original_Password As String, ByVal Original_RemitentePersonalizado As Boolean, ByVal Original_Remitente As String, ByVal Original_AcuseRecibo As Boolean, ByVal Original_MailAcuse As String, ByVal Original_Telefono1 As String, ByVal Original_Telefono2 As String, ByVal Original_Telefono3 As String, ByVal Original_Telefono4 As String, ByVal Original_Telefono5 As String, ByVal Original_Saldo As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Usuario,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RemitentePersonalizado,Boolean)
            If (Remitente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remitente")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Remitente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AcuseRecibo,Boolean)
            If (MailAcuse Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailAcuse")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MailAcuse,String)
            End If
            If (Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Telefono1,String)
            End If
            If (Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Telefono2,String)
            End If
            If (Telefono3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono3")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Telefono3,String)
            End If
            If (Telefono4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono4")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Telefono4,String)
            End If
            If (Telefono5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono5")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Telefono5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Saldo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Codigo,Decimal)
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Usuario,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_RemitentePersonalizado,Boolean)
            If (Original_Remitente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Remitente")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Remitente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_AcuseRecibo,Boolean)
            If (Original_MailAcuse Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailAcuse")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_MailAcuse,String)
            End If
            If (Original_Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Telefono1,String)
            End If
            If (Original_Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Telefono2,String)
            End If
            If (Original_Telefono3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono3")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Telefono3,String)
            End If
            If (Original_Telefono4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono4")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Telefono4,String)
            End If
            If (Original_Telefono5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono5")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Telefono5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Saldo,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Usuario As String, ByVal Password As String, ByVal RemitentePersonalizado As Boolean, ByVal Remitente As String, ByVal AcuseRecibo As Boolean, ByVal MailAcuse As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Telefono3 As String, ByVal Telefono4 As String, ByVal Telefono5 As String, ByVal Saldo As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Usuario As String, ByVal Original_Password As String, ByVal Original_RemitentePersonalizado As Boolean, ByVal Original_Remitente As String, ByVal Original_AcuseRecibo As Boolean, ByVal Original_MailAcuse As String, ByVal Original_Telefono1 As String, ByVal Original_Telefono2 As String, ByVal Original_Telefono3 As String, ByVal Original_Telefono4 As String, ByVal Original_Telefono5 As String, ByVal Original_Saldo As Decimal) As Integer
            Return Me.Update(Original_Codigo, Usuario, Password, RemitentePersonalizado, Remitente, AcuseRecibo, MailAcuse, Telefono1, Telefono2, Telefono3, Telefono4, Telefono5, Saldo, Original_Codigo, Original_Usuario, Original_Password, Original_RemitentePersonalizado, Original_Remitente, Original_AcuseRecibo, Original_MailAcuse, Original_Telefono1, Original_Telefono2, Original_Telefono3, Original_Telefono4, Original_Telefono5, Original_Saldo)
        End Function
    End Class
    
End Namespace
