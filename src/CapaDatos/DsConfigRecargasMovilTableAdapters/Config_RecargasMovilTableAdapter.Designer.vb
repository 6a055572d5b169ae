Namespace DsConfigRecargasMovilTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class Config_RecargasMovilTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.SqlClient.SqlConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Config_RecargasMovil"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Minorista", "Minorista")
            tableMapping.ColumnMappings.Add("Usuario", "Usuario")
            tableMapping.ColumnMappings.Add("Clave", "Clave")
            tableMapping.ColumnMappings.Add("PLU_Recargas", "PLU_Recargas")
            tableMapping.ColumnMappings.Add("ImprimirRecibo", "ImprimirRecibo")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin1", "CabeceraTicketLin1")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp1", "CabeceraTicketExp1")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen1", "CabeceraTicketCen1")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin2", "CabeceraTicketLin2")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp2", "CabeceraTicketExp2")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen2", "CabeceraTicketCen2")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin3", "CabeceraTicketLin3")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp3", "CabeceraTicketExp3")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen3", "CabeceraTicketCen3")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin4", "CabeceraTicketLin4")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp4", "CabeceraTicketExp4")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen4", "CabeceraTicketCen4")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin5", "CabeceraTicketLin5")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp5", "CabeceraTicketExp5")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen5", "CabeceraTicketCen5")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_RecargasMovil] WHERE (([Terminal] = @Original_Terminal) AND (" & _
                "[Minorista] = @Original_Minorista) AND ([Usuario] = @Original_Usuario) AND ([Cla" & _
                "ve] = @Original_Clave) AND ([PLU_Recargas] = @Original_PLU_Recargas) AND ([Impri" & _
                "mirRecibo] = @Original_ImprimirRecibo) AND ([CabeceraTicketLin1] = @Original_Cab" & _
                "eceraTicketLin1) AND ([CabeceraTicketExp1] = @Original_CabeceraTicketExp1) AND (" & _
                "[CabeceraTicketCen1] = @Original_CabeceraTicketCen1) AND ([CabeceraTicketLin2] =" & _
                " @Original_CabeceraTicketLin2) AND ([CabeceraTicketExp2] = @Original_CabeceraTic" & _
                "ketExp2) AND ([CabeceraTicketCen2] = @Original_CabeceraTicketCen2) AND ([Cabecer" & _
                "aTicketLin3] = @Original_CabeceraTicketLin3) AND ([CabeceraTicketExp3] = @Origina" & _
                "l_CabeceraTicketExp3) AND ([CabeceraTicketCen3] = @Original_CabeceraTicketCen3) " & _
                "AND ([CabeceraTicketLin4] = @Original_CabeceraTicketLin4) AND ([CabeceraTicketExp" & _
                "4] = @Original_CabeceraTicketExp4) AND ([CabeceraTicketCen4] = @Original_Cabecera" & _
                "TicketCen4) AND ([CabeceraTicketLin5] = @Original_CabeceraTicketLin5) AND ([Cabec" & _
                "eraTicketExp5] = @Original_CabeceraTicketExp5) AND ([CabeceraTicketCen5] = @Origi" & _
                "nal_CabeceraTicketCen5))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Minorista", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Minorista", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clave", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clave", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Recargas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Recargas", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImprimirRecibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImprimirRecibo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_RecargasMovil] ([Terminal], [Minorista], [Usuario], [Clave], " & _
                "[PLU_Recargas], [ImprimirRecibo], [CabeceraTicketLin1], [CabeceraTicketExp1], [C" & _
                "abeceraTicketCen1], [CabeceraTicketLin2], [CabeceraTicketExp2], [CabeceraTicketC" & _
                "en2], [CabeceraTicketLin3], [CabeceraTicketExp3], [CabeceraTicketCen3], [Cabecer" & _
                "aTicketLin4], [CabeceraTicketExp4], [CabeceraTicketCen4], [CabeceraTicketLin5], " & _
                "[CabeceraTicketExp5], [CabeceraTicketCen5]) VALUES (@Terminal, @Minorista, @Usua" & _
                "rio, @Clave, @PLU_Recargas, @ImprimirRecibo, @CabeceraTicketLin1, @CabeceraTicke" & _
                "tExp1, @CabeceraTicketCen1, @CabeceraTicketLin2, @CabeceraTicketExp2, @Cabecera" & _
                "TicketCen2, @CabeceraTicketLin3, @CabeceraTicketExp3, @CabeceraTicketCen3, @Cabe" & _
                "ceraTicketLin4, @CabeceraTicketExp4, @CabeceraTicketCen4, @CabeceraTicketLin5, @" & _
                "CabeceraTicketExp5, @CabeceraTicketCen5);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Terminal, Minorista, Usuario, C" & _
                "lave, PLU_Recargas, ImprimirRecibo, CabeceraTicketLin1, CabeceraTicketExp1, Cabe" & _
                "ceraTicketCen1, CabeceraTicketLin2, CabeceraTicketExp2, CabeceraTicketCen2, Cabe" & _
                "ceraTicketLin3, CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, Cabe" & _
                "ceraTicketExp4, CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, Cabe" & _
                "ceraTicketCen5 FROM Config_RecargasMovil WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Minorista", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Minorista", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clave", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clave", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Recargas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Recargas", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImprimirRecibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImprimirRecibo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_RecargasMovil] SET [Terminal] = @Terminal, [Minorista] = @Minorist" & _
                "a, [Usuario] = @Usuario, [Clave] = @Clave, [PLU_Recargas] = @PLU_Recargas, [Impr" & _
                "imirRecibo] = @ImprimirRecibo, [CabeceraTicketLin1] = @CabeceraTicketLin1, [Cabe" & _
                "ceraTicketExp1] = @CabeceraTicketExp1, [CabeceraTicketCen1] = @CabeceraTicketCen" & _
                "1, [CabeceraTicketLin2] = @CabeceraTicketLin2, [CabeceraTicketExp2] = @CabeceraTi" & _
                "cketExp2, [CabeceraTicketCen2] = @CabeceraTicketCen2, [CabeceraTicketLin3] = @Cab" & _
                "eceraTicketLin3, [CabeceraTicketExp3] = @CabeceraTicketExp3, [CabeceraTicketCen3" & _
                "] = @CabeceraTicketCen3, [CabeceraTicketLin4] = @CabeceraTicketLin4, [CabeceraTic" & _
                "ketExp4] = @CabeceraTicketExp4, [CabeceraTicketCen4] = @CabeceraTicketCen4, [Cabe" & _
                "ceraTicketLin5] = @CabeceraTicketLin5, [CabeceraTicketExp5] = @CabeceraTicketExp5" & _
                ", [CabeceraTicketCen5] = @CabeceraTicketCen5 WHERE (([Terminal] = @Original_Term" & _
                "inal) AND ([Minorista] = @Original_Minorista) AND ([Usuario] = @Original_Usuario)" & _
                " AND ([Clave] = @Original_Clave) AND ([PLU_Recargas] = @Original_PLU_Recargas) AN" & _
                "D ([ImprimirRecibo] = @Original_ImprimirRecibo) AND ([CabeceraTicketLin1] = @Orig" & _
                "inal_CabeceraTicketLin1) AND ([CabeceraTicketExp1] = @Original_CabeceraTicketExp1" & _
                ") AND ([CabeceraTicketCen1] = @Original_CabeceraTicketCen1) AND ([CabeceraTicketL" & _
                "in2] = @Original_CabeceraTicketLin2) AND ([CabeceraTicketExp2] = @Original_Cabecer" & _
                "aTicketExp2) AND ([CabeceraTicketCen2] = @Original_CabeceraTicketCen2) AND ([Cabe" & _
                "ceraTicketLin3] = @Original_CabeceraTicketLin3) AND ([CabeceraTicketExp3] = @Orig" & _
                "inal_CabeceraTicketExp3) AND ([CabeceraTicketCen3] = @Original_CabeceraTicketCen3" & _
                ") AND ([CabeceraTicketLin4] = @Original_CabeceraTicketLin4) AND ([CabeceraTicketE" & _
                "xp4] = @Original_CabeceraTicketExp4) AND ([CabeceraTicketCen4] = @Original_Cabece" & _
                "raTicketCen4) AND ([CabeceraTicketLin5] = @Original_CabeceraTicketLin5) AND ([Cab" & _
                "eceraTicketExp5] = @Original_CabeceraTicketExp5) AND ([CabeceraTicketCen5] = @Ori" & _
                "ginal_CabeceraTicketCen5));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Terminal, Minorista, Usuario, Clave, P" & _
                "LU_Recargas, ImprimirRecibo, CabeceraTicketLin1, CabeceraTicketExp1, CabeceraTick" & _
                "etCen1, CabeceraTicketLin2, CabeceraTicketExp2, CabeceraTicketCen2, CabeceraTicke" & _
                "tLin3, CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, CabeceraTicket" & _
                "Exp4, CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, CabeceraTicketC" & _
                "en5 FROM Config_RecargasMovil WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Minorista", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Minorista", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clave", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clave", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Recargas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Recargas", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImprimirRecibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImprimirRecibo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Minorista", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Minorista", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clave", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clave", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Recargas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Recargas", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImprimirRecibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImprimirRecibo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Minorista, Usuario, Clave, PLU_Recargas, ImprimirRecibo, Cab" & _
                "eceraTicketLin1, CabeceraTicketExp1, CabeceraTicketCen1, CabeceraTicketLin2, " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CabeceraTicketExp2, CabeceraTicketCen2, CabeceraTicketLin3" & _
                ", CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, CabeceraTicketExp4" & _
                ", " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, CabeceraTick" & _
                "etCen5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Config_RecargasMovil"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigRecargasMovil.Config_RecargasMovilDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As DsConfigRecargasMovil.Config_RecargasMovilDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigRecargasMovil.Config_RecargasMovilDataTable = New DsConfigRecargasMovil.Config_RecargasMovilDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigRecargasMovil.Config_RecargasMovilDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigRecargasMovil) As Integer
            Return Me.Adapter.Update(dataSet, "Config_RecargasMovil")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Minorista As String, ByVal Original_Usuario As String, ByVal Original_Clave As String, ByVal Original_PLU_Recargas As Decimal, ByVal Original_ImprimirRecibo As Boolean, ByVal Original_CabeceraTicketLin1 As String, ByVal Original_CabeceraTicketExp1 As Boolean, ByVal Original_CabeceraTicketCen1 As Boolean, ByVal Original_CabeceraTicketLin2 As String, ByVal Original_CabeceraTicketExp2 As Boolean, ByVal Original_CabeceraTicketCen2 As Boolean, ByVal Original_CabeceraTicketLin3 As String, ByVal Original_CabeceraTicketExp3 As Boolean, ByVal Original_CabeceraTicketCen3 As Boolean, ByVal Original_CabeceraTicketLin4 As String, ByVal Original_CabeceraTicketExp4 As Boolean, ByVal Original_CabeceraTicketCen4 As Boolean, ByVal Original_CabeceraTicketLin5 As String, ByVal Original_CabeceraTicketExp5 As Boolean, ByVal Original_CabeceraTicketCen5 As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal, Decimal)
            If (Original_Minorista Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Minorista")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Minorista, String)
            End If
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Usuario, String)
            End If
            If (Original_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Clave")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Clave, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_PLU_Recargas, Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ImprimirRecibo, Boolean)
            If (Original_CabeceraTicketLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin1")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CabeceraTicketLin1, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CabeceraTicketExp1, Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CabeceraTicketCen1, Boolean)
            If (Original_CabeceraTicketLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin2")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CabeceraTicketLin2, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CabeceraTicketExp2, Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CabeceraTicketCen2, Boolean)
            If (Original_CabeceraTicketLin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin3")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CabeceraTicketLin3, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CabeceraTicketExp3, Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_CabeceraTicketCen3, Boolean)
            If (Original_CabeceraTicketLin4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin4")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_CabeceraTicketLin4, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_CabeceraTicketExp4, Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_CabeceraTicketCen4, Boolean)
            If (Original_CabeceraTicketLin5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin5")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_CabeceraTicketLin5, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_CabeceraTicketExp5, Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_CabeceraTicketCen5, Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Minorista As String, ByVal Usuario As String, ByVal Clave As String, ByVal PLU_Recargas As Decimal, ByVal ImprimirRecibo As Boolean, ByVal CabeceraTicketLin1 As String, ByVal CabeceraTicketExp1 As Boolean, ByVal CabeceraTicketCen1 As Boolean, ByVal CabeceraTicketLin2 As String, ByVal CabeceraTicketExp2 As Boolean, ByVal CabeceraTicketCen2 As Boolean, ByVal CabeceraTicketLin3 As String, ByVal CabeceraTicketExp3 As Boolean, ByVal CabeceraTicketCen3 As Boolean, ByVal CabeceraTicketLin4 As String, ByVal CabeceraTicketExp4 As Boolean, ByVal CabeceraTicketCen4 As Boolean, ByVal CabeceraTicketLin5 As String, ByVal CabeceraTicketExp5 As Boolean, ByVal CabeceraTicketCen5 As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal, Decimal)
            If (Minorista Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Minorista")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Minorista, String)
            End If
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Usuario, String)
            End If
            If (Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Clave")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Clave, String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(PLU_Recargas, Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ImprimirRecibo, Boolean)
            If (CabeceraTicketLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin1")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CabeceraTicketLin1, String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CabeceraTicketExp1, Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(CabeceraTicketCen1, Boolean)
            If (CabeceraTicketLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin2")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CabeceraTicketLin2, String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CabeceraTicketExp2, Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CabeceraTicketCen2, Boolean)
            If (CabeceraTicketLin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin3")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CabeceraTicketLin3, String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CabeceraTicketExp3, Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(CabeceraTicketCen3, Boolean)
            If (CabeceraTicketLin4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin4")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CabeceraTicketLin4, String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(CabeceraTicketExp4, Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(CabeceraTicketCen4, Boolean)
            If (CabeceraTicketLin5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin5")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CabeceraTicketLin5, String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(CabeceraTicketExp5, Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(CabeceraTicketCen5, Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Minorista As String, ByVal Usuario As String, ByVal Clave As String, ByVal PLU_Recargas As Decimal, ByVal ImprimirRecibo As Boolean, ByVal CabeceraTicketLin1 As String, ByVal CabeceraTicketExp1 As Boolean, ByVal CabeceraTicketCen1 As Boolean, ByVal CabeceraTicketLin2 As String, ByVal CabeceraTicketExp2 As Boolean, ByVal CabeceraTicketCen2 As Boolean, ByVal CabeceraTicketLin3 As String, ByVal CabeceraTicketExp3 As Boolean, ByVal CabeceraTicketCen3 As Boolean, ByVal CabeceraTicketLin4 As String, ByVal CabeceraTicketExp4 As Boolean, ByVal CabeceraTicketCen4 As Boolean, ByVal CabeceraTicketLin5 As String, ByVal CabeceraTicketExp5 As Boolean, ByVal CabeceraTicketCen5 As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_Minorista As String, ByVal Original_Usuario As String, ByVal Original_Clave As String, ByVal Original_PLU_Recargas As Decimal, ByVal Original_ImprimirRecibo As Boolean, ByVal Original_CabeceraTicketLin1 As String, ByVal Original_CabeceraTicketExp1 As Boolean, ByVal Original_CabeceraTicketCen1 As Boolean, ByVal Original_CabeceraTicketLin2 As String, ByVal Original_CabeceraTicketExp2 As Boolean, ByVal Original_CabeceraTicketCen2 As Boolean, ByVal Original_CabeceraTicketLin3 As String, ByVal Original_CabeceraTicketExp3 As Boolean, ByVal Original_CabeceraTicketCen3 As Boolean, ByVal Original_CabeceraTicketLin4 As String, ByVal Original_CabeceraTicketExp4 As Boolean, ByVal Original_CabeceraTicketCen4 As Boolean, ByVal Original_CabeceraTicketLin5 As String, ByVal Original_CabeceraTicketExp5 As Boolean, ByVal Original_CabeceraTicketCen5 As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal, Decimal)
            If (Minorista Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Minorista")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Minorista, String)
            End If
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Usuario, String)
            End If
            If (Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Clave")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Clave, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PLU_Recargas, Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ImprimirRecibo, Boolean)
            If (CabeceraTicketLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CabeceraTicketLin1, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CabeceraTicketExp1, Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CabeceraTicketCen1, Boolean)
            If (CabeceraTicketLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CabeceraTicketLin2, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CabeceraTicketExp2, Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CabeceraTicketCen2, Boolean)
            If (CabeceraTicketLin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin3")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CabeceraTicketLin3, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CabeceraTicketExp3, Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CabeceraTicketCen3, Boolean)
            If (CabeceraTicketLin4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin4")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CabeceraTicketLin4, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CabeceraTicketExp4, Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CabeceraTicketCen4, Boolean)
            If (CabeceraTicketLin5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin5")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CabeceraTicketLin5, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CabeceraTicketExp5, Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CabeceraTicketCen5, Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Terminal, Decimal)
            If (Original_Minorista Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Minorista")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Minorista, String)
            End If
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Usuario, String)
            End If
            If (Original_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Clave")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Clave, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_PLU_Recargas, Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_ImprimirRecibo, Boolean)
            If (Original_CabeceraTicketLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_CabeceraTicketLin1, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_CabeceraTicketExp1, Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_CabeceraTicketCen1, Boolean)
            If (Original_CabeceraTicketLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_CabeceraTicketLin2, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_CabeceraTicketExp2, Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_CabeceraTicketCen2, Boolean)
            If (Original_CabeceraTicketLin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin3")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_CabeceraTicketLin3, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_CabeceraTicketExp3, Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_CabeceraTicketCen3, Boolean)
            If (Original_CabeceraTicketLin4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin4")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_CabeceraTicketLin4, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_CabeceraTicketExp4, Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_CabeceraTicketCen4, Boolean)
            If (Original_CabeceraTicketLin5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin5")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_CabeceraTicketLin5, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_CabeceraTicketExp5, Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_CabeceraTicketCen5, Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal Minorista As String, ByVal Usuario As String, ByVal Clave As String, ByVal PLU_Recargas As Decimal, ByVal ImprimirRecibo As Boolean, ByVal CabeceraTicketLin1 As String, ByVal CabeceraTicketExp1 As Boolean, ByVal CabeceraTicketCen1 As Boolean, ByVal CabeceraTicketLin2 As String, ByVal CabeceraTicketExp2 As Boolean, ByVal CabeceraTicketCen2 As Boolean, ByVal CabeceraTicketLin3 As String, ByVal CabeceraTicketExp3 As Boolean, ByVal CabeceraTicketCen3 As Boolean, ByVal CabeceraTicketLin4 As String, ByVal CabeceraTicketExp4 As Boolean, ByVal CabeceraTicketCen4 As Boolean, ByVal CabeceraTicketLin5 As String, ByVal CabeceraTicketExp5 As Boolean, ByVal CabeceraTicketCen5 As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_Minorista As String, ByVal Original_Usuario As String, ByVal Original_Clave As String, ByVal Original_PLU_Recargas As Decimal, ByVal Original_ImprimirRecibo As Boolean, ByVal Original_CabeceraTicketLin1 As String, ByVal Original_CabeceraTicketExp1 As Boolean, ByVal Original_CabeceraTicketCen1 As Boolean, ByVal Original_CabeceraTicketLin2 As String, ByVal Original_CabeceraTicketExp2 As Boolean, ByVal Original_CabeceraTicketCen2 As Boolean, ByVal Original_CabeceraTicketLin3 As String, ByVal Original_CabeceraTicketExp3 As Boolean, ByVal Original_CabeceraTicketCen3 As Boolean, ByVal Original_CabeceraTicketLin4 As String, ByVal Original_CabeceraTicketExp4 As Boolean, ByVal Original_CabeceraTicketCen4 As Boolean, ByVal Original_CabeceraTicketLin5 As String, ByVal Original_CabeceraTicketExp5 As Boolean, ByVal Original_CabeceraTicketCen5 As Boolean) As Integer
            Return Me.Update(Original_Terminal, Minorista, Usuario, Clave, PLU_Recargas, ImprimirRecibo, CabeceraTicketLin1, CabeceraTicketExp1, CabeceraTicketCen1, CabeceraTicketLin2, CabeceraTicketExp2, CabeceraTicketCen2, CabeceraTicketLin3, CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, CabeceraTicketExp4, CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, CabeceraTicketCen5, Original_Terminal, Original_Minorista, Original_Usuario, Original_Clave, Original_PLU_Recargas, Original_ImprimirRecibo, Original_CabeceraTicketLin1, Original_CabeceraTicketExp1, Original_CabeceraTicketCen1, Original_CabeceraTicketLin2, Original_CabeceraTicketExp2, Original_CabeceraTicketCen2, Original_CabeceraTicketLin3, Original_CabeceraTicketExp3, Original_CabeceraTicketCen3, Original_CabeceraTicketLin4, Original_CabeceraTicketExp4, Original_CabeceraTicketCen4, Original_CabeceraTicketLin5, Original_CabeceraTicketExp5, Original_CabeceraTicketCen5)
        End Function
    End Class

End Namespace
