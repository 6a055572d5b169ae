Option Strict Off
Option Explicit On

Namespace DsConfig_TraspasoHotelTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_TraspasoHotelTableAdapter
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
            tableMapping.DataSetTable = "Config_TraspasoHotel"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("TipoTraspaso", "TipoTraspaso")
            tableMapping.ColumnMappings.Add("Ruta", "Ruta")
            tableMapping.ColumnMappings.Add("CodigoServicio", "CodigoServicio")
            tableMapping.ColumnMappings.Add("DescripcionServicio", "DescripcionServicio")
            tableMapping.ColumnMappings.Add("CargarBaseTotal", "CargarBaseTotal")
            tableMapping.ColumnMappings.Add("Servidor", "Servidor")
            tableMapping.ColumnMappings.Add("Puerto", "Puerto")
            tableMapping.ColumnMappings.Add("DesglosarBases", "DesglosarBases")
            tableMapping.ColumnMappings.Add("Incluir_NumTicket_EnCargos", "Incluir_NumTicket_EnCargos")
            tableMapping.ColumnMappings.Add("ActivatOpcionFicheroHabitaciones", "ActivatOpcionFicheroHabitaciones")
            tableMapping.ColumnMappings.Add("RutaFicheroHabitaciones", "RutaFicheroHabitaciones")
            tableMapping.ColumnMappings.Add("AvisarPreguntarSiNoExisteFichero", "AvisarPreguntarSiNoExisteFichero")
            tableMapping.ColumnMappings.Add("AvisarPreguntarSiNoExisteHabitacion", "AvisarPreguntarSiNoExisteHabitacion")
            tableMapping.ColumnMappings.Add("AvisarPreguntarSiFechasNoValidas", "AvisarPreguntarSiFechasNoValidas")
            tableMapping.ColumnMappings.Add("username", "username")
            tableMapping.ColumnMappings.Add("password", "password")
            tableMapping.ColumnMappings.Add("idClient", "idClient")
            tableMapping.ColumnMappings.Add("idEstablishment", "idEstablishment")
            tableMapping.ColumnMappings.Add("DefaultProductionArea", "DefaultProductionArea")
            tableMapping.ColumnMappings.Add("ActivarLog", "ActivarLog")
            tableMapping.ColumnMappings.Add("Brimetia_user", "Brimetia_user")
            tableMapping.ColumnMappings.Add("Brimetia_password", "Brimetia_password")
            tableMapping.ColumnMappings.Add("Brimetia_URL", "Brimetia_URL")
            tableMapping.ColumnMappings.Add("Brimetia_chainId", "Brimetia_chainId")
            tableMapping.ColumnMappings.Add("Brimetia_propertyId", "Brimetia_propertyId")
            tableMapping.ColumnMappings.Add("Brimetia_productId", "Brimetia_productId")
            tableMapping.ColumnMappings.Add("Brimetia_productIdname", "Brimetia_productIdname")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_TraspasoHotel] WHERE (([Terminal] = @Original_Terminal) AND "& _ 
                "([TipoTraspaso] = @Original_TipoTraspaso) AND ([Ruta] = @Original_Ruta) AND (["& _ 
                "CodigoServicio] = @Original_CodigoServicio) AND ([DescripcionServicio] = @Origi"& _ 
                "nal_DescripcionServicio) AND ([CargarBaseTotal] = @Original_CargarBaseTotal) AN"& _ 
                "D ([Servidor] = @Original_Servidor) AND ([Puerto] = @Original_Puerto) AND ([Des"& _ 
                "glosarBases] = @Original_DesglosarBases) AND ([Incluir_NumTicket_EnCargos] = @O"& _ 
                "riginal_Incluir_NumTicket_EnCargos) AND ([ActivatOpcionFicheroHabitaciones] = @"& _ 
                "Original_ActivatOpcionFicheroHabitaciones) AND ([RutaFicheroHabitaciones] = @Ori"& _ 
                "ginal_RutaFicheroHabitaciones) AND ([AvisarPreguntarSiNoExisteFichero] = @Origin"& _ 
                "al_AvisarPreguntarSiNoExisteFichero) AND ([AvisarPreguntarSiNoExisteHabitacion] "& _ 
                "= @Original_AvisarPreguntarSiNoExisteHabitacion) AND ([AvisarPreguntarSiFechasN"& _ 
                "oValidas] = @Original_AvisarPreguntarSiFechasNoValidas) AND ([username] = @Orig"& _ 
                "inal_username) AND ([password] = @Original_password) AND ([idClient] = @Origina"& _ 
                "l_idClient) AND ([idEstablishment] = @Original_idEstablishment) AND ([DefaultPr"& _ 
                "oductionArea] = @Original_DefaultProductionArea) AND ([ActivarLog] = @Original_"& _ 
                "ActivarLog) AND ([Brimetia_user] = @Original_Brimetia_user) AND ([Brimetia_password] "& _ 
                "= @Original_Brimetia_password) AND ([Brimetia_URL] = @Original_Brimetia_URL) AND ([Ul"& _ 
                "yses_chainId] = @Original_Brimetia_chainId) AND ([Brimetia_propertyId] = @Original_"& _ 
                "Brimetia_propertyId) AND ([Brimetia_productId] = @Original_Brimetia_productId) AND ([U"& _ 
                "lyses_productIdname] = @Original_Brimetia_productIdname))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoTraspaso", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoTraspaso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoServicio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoServicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionServicio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionServicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CargarBaseTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "CargarBaseTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DesglosarBases", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesglosarBases", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Incluir_NumTicket_EnCargos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Incluir_NumTicket_EnCargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivatOpcionFicheroHabitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivatOpcionFicheroHabitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaFicheroHabitaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFicheroHabitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarPreguntarSiNoExisteFichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiNoExisteFichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarPreguntarSiNoExisteHabitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiNoExisteHabitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarPreguntarSiFechasNoValidas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiFechasNoValidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_username", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "username", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idClient", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idClient", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idEstablishment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idEstablishment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultProductionArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultProductionArea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_user", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_user", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_URL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_URL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_chainId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_chainId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_propertyId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_propertyId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_productId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_productId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_productIdname", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_productIdname", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_TraspasoHotel] ([Terminal], [TipoTraspaso], [Ruta], [CodigoSe"& _ 
                "rvicio], [DescripcionServicio], [CargarBaseTotal], [Servidor], [Puerto], [DesglosarBases"& _ 
                "], [Incluir_NumTicket_EnCargos], [ActivatOpcionFicheroHabitaciones], [RutaFicher"& _ 
                "oHabitaciones], [AvisarPreguntarSiNoExisteFichero], [AvisarPreguntarSiNoExisteHa"& _ 
                "bitacion], [AvisarPreguntarSiFechasNoValidas], [username], [password], [idClient"& _ 
                "], [idEstablishment], [DefaultProductionArea], [ActivarLog], [Brimetia_user], [Uly"& _ 
                "ses_password], [Brimetia_URL], [Brimetia_chainId], [Brimetia_propertyId], [Brimetia_pro"& _ 
                "ductId], [Brimetia_productIdname]) VALUES (@Terminal, @TipoTraspaso, @Ruta, @Codig"& _ 
                "oServicio, @DescripcionServicio, @CargarBaseTotal, @Servidor, @Puerto, @Desglosa"& _ 
                "rBases, @Incluir_NumTicket_EnCargos, @ActivatOpcionFicheroHabitaciones, @RutaFic"& _ 
                "heroHabitaciones, @AvisarPreguntarSiNoExisteFichero, @AvisarPreguntarSiNoExisteH"& _ 
                "abitacion, @AvisarPreguntarSiFechasNoValidas, @username, @password, @idClient, "& _ 
                "@idEstablishment, @DefaultProductionArea, @ActivarLog, @Brimetia_user, @Brimetia_pas"& _ 
                "sword, @Brimetia_URL, @Brimetia_chainId, @Brimetia_propertyId, @Brimetia_productId, @Uly"& _ 
                "ses_productIdname);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, TipoTraspaso, Ruta, CodigoServicio, Descripci"& _ 
                "onServicio, CargarBaseTotal, Servidor, Puerto, DesglosarBases, Incluir_NumTicket"& _ 
                "_EnCargos, ActivatOpcionFicheroHabitaciones, RutaFicheroHabitaciones, AvisarPreg"& _ 
                "untarSiNoExisteFichero, AvisarPreguntarSiNoExisteHabitacion, AvisarPreguntarSiFe"& _ 
                "chasNoValidas, username, password, idClient, idEstablishment, DefaultProduction"& _ 
                "Area, ActivarLog, Brimetia_user, Brimetia_password, Brimetia_URL, Brimetia_chainId, Uly"& _ 
                "ses_propertyId, Brimetia_productId, Brimetia_productIdname FROM Config_TraspasoHote"& _ 
                "l WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoTraspaso", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoTraspaso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoServicio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoServicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionServicio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionServicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CargarBaseTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "CargarBaseTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesglosarBases", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesglosarBases", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Incluir_NumTicket_EnCargos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Incluir_NumTicket_EnCargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivatOpcionFicheroHabitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivatOpcionFicheroHabitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaFicheroHabitaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFicheroHabitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarPreguntarSiNoExisteFichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiNoExisteFichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarPreguntarSiNoExisteHabitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiNoExisteHabitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarPreguntarSiFechasNoValidas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiFechasNoValidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@username", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idClient", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idClient", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idEstablishment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idEstablishment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultProductionArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultProductionArea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_user", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_user", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_URL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_URL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_chainId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_chainId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_propertyId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_propertyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_productId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_productId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_productIdname", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_productIdname", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_TraspasoHotel] SET [Terminal] = @Terminal, [TipoTraspaso] = @TipoT"& _ 
                "raspaso, [Ruta] = @Ruta, [CodigoServicio] = @CodigoServicio, [DescripcionServici"& _ 
                "o] = @DescripcionServicio, [CargarBaseTotal] = @CargarBaseTotal, [Servidor] = @S"& _ 
                "ervidor, [Puerto] = @Puerto, [DesglosarBases] = @DesglosarBases, [Incluir_NumTic"& _ 
                "ket_EnCargos] = @Incluir_NumTicket_EnCargos, [ActivatOpcionFicheroHabitaciones] "& _ 
                "= @ActivatOpcionFicheroHabitaciones, [RutaFicheroHabitaciones] = @RutaFicheroHab"& _ 
                "itaciones, [AvisarPreguntarSiNoExisteFichero] = @AvisarPreguntarSiNoExisteFichero"& _ 
                ", [AvisarPreguntarSiNoExisteHabitacion] = @AvisarPreguntarSiNoExisteHabitacion, "& _ 
                "[AvisarPreguntarSiFechasNoValidas] = @AvisarPreguntarSiFechasNoValidas, [usernam"& _ 
                "e] = @username, [password] = @password, [idClient] = @idClient, [idEstablishment"& _ 
                "] = @idEstablishment, [DefaultProductionArea] = @DefaultProductionArea, [Activar"& _ 
                "Log] = @ActivarLog, [Brimetia_user] = @Brimetia_user, [Brimetia_password] = @Brimetia_pa"& _ 
                "ssword, [Brimetia_URL] = @Brimetia_URL, [Brimetia_chainId] = @Brimetia_chainId, [Brimetia_"& _ 
                "propertyId] = @Brimetia_propertyId, [Brimetia_productId] = @Brimetia_productId, [Ulyse"& _ 
                "s_productIdname] = @Brimetia_productIdname WHERE (([Terminal] = @Original_Terminal"& _ 
                ") AND ([TipoTraspaso] = @Original_TipoTraspaso) AND ([Ruta] = @Original_Ruta) AN"& _ 
                "D ([CodigoServicio] = @Original_CodigoServicio) AND ([DescripcionServicio] = @Or"& _ 
                "iginal_DescripcionServicio) AND ([CargarBaseTotal] = @Original_CargarBaseTotal) "& _ 
                "AND ([Servidor] = @Original_Servidor) AND ([Puerto] = @Original_Puerto) AND ([De"& _ 
                "sglosarBases] = @Original_DesglosarBases) AND ([Incluir_NumTicket_EnCargos] = @O"& _ 
                "riginal_Incluir_NumTicket_EnCargos) AND ([ActivatOpcionFicheroHabitaciones] = @O"& _ 
                "riginal_ActivatOpcionFicheroHabitaciones) AND ([RutaFicheroHabitaciones] = @Orig"& _ 
                "inal_RutaFicheroHabitaciones) AND ([AvisarPreguntarSiNoExisteFichero] = @Origina"& _ 
                "l_AvisarPreguntarSiNoExisteFichero) AND ([AvisarPreguntarSiNoExisteHabitacion] ="& _ 
                " @Original_AvisarPreguntarSiNoExisteHabitacion) AND ([AvisarPreguntarSiFechasNoV"& _ 
                "alidas] = @Original_AvisarPreguntarSiFechasNoValidas) AND ([username] = @Origina"& _ 
                "l_username) AND ([password] = @Original_password) AND ([idClient] = @Original_id"& _ 
                "Client) AND ([idEstablishment] = @Original_idEstablishment) AND ([DefaultProduct"& _ 
                "ionArea] = @Original_DefaultProductionArea) AND ([ActivarLog] = @Original_Activa"& _ 
                "rLog) AND ([Brimetia_user] = @Original_Brimetia_user) AND ([Brimetia_password] = @Orig"& _ 
                "inal_Brimetia_password) AND ([Brimetia_URL] = @Original_Brimetia_URL) AND ([Brimetia_cha"& _ 
                "inId] = @Original_Brimetia_chainId) AND ([Brimetia_propertyId] = @Original_Brimetia_pr"& _ 
                "opertyId) AND ([Brimetia_productId] = @Original_Brimetia_productId) AND ([Brimetia_pro"& _ 
                "ductIdname] = @Original_Brimetia_productIdname));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, TipoTraspaso,"& _ 
                " Ruta, CodigoServicio, DescripcionServicio, CargarBaseTotal, Servidor, Puerto, D"& _ 
                "esglosarBases, Incluir_NumTicket_EnCargos, ActivatOpcionFicheroHabitaciones, Rut"& _ 
                "aFicheroHabitaciones, AvisarPreguntarSiNoExisteFichero, AvisarPreguntarSiNoExist"& _ 
                "eHabitacion, AvisarPreguntarSiFechasNoValidas, username, password, idClient, idE"& _ 
                "stablishment, DefaultProductionArea, ActivarLog, Brimetia_user, Brimetia_password, U"& _ 
                "lyses_URL, Brimetia_chainId, Brimetia_propertyId, Brimetia_productId, Brimetia_productId"& _ 
                "name FROM Config_TraspasoHotel WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoTraspaso", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoTraspaso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoServicio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoServicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionServicio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionServicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CargarBaseTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "CargarBaseTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesglosarBases", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesglosarBases", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Incluir_NumTicket_EnCargos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Incluir_NumTicket_EnCargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivatOpcionFicheroHabitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivatOpcionFicheroHabitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaFicheroHabitaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFicheroHabitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarPreguntarSiNoExisteFichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiNoExisteFichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarPreguntarSiNoExisteHabitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiNoExisteHabitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarPreguntarSiFechasNoValidas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiFechasNoValidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@username", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "username", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idClient", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idClient", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idEstablishment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idEstablishment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultProductionArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultProductionArea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_user", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_user", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_URL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_URL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_chainId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_chainId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_propertyId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_propertyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_productId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_productId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Brimetia_productIdname", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_productIdname", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoTraspaso", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoTraspaso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoServicio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoServicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionServicio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionServicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CargarBaseTotal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "CargarBaseTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DesglosarBases", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesglosarBases", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Incluir_NumTicket_EnCargos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Incluir_NumTicket_EnCargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivatOpcionFicheroHabitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivatOpcionFicheroHabitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaFicheroHabitaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFicheroHabitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarPreguntarSiNoExisteFichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiNoExisteFichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarPreguntarSiNoExisteHabitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiNoExisteHabitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarPreguntarSiFechasNoValidas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarPreguntarSiFechasNoValidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_username", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "username", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idClient", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idClient", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idEstablishment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idEstablishment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultProductionArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultProductionArea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_user", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_user", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_URL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_URL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_chainId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_chainId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_propertyId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_propertyId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_productId", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Brimetia_productId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Brimetia_productIdname", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Brimetia_productIdname", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, TipoTraspaso, Ruta, CodigoServicio, DescripcionServicio"& _ 
                ", CargarBaseTotal, Servidor, Puerto, DesglosarBases, Incluir_NumTicket_EnCargos"& _ 
                ", ActivatOpcionFicheroHabitaciones, RutaFicheroHabitaciones, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AvisarPre"& _ 
                "guntarSiNoExisteFichero, AvisarPreguntarSiNoExisteHabitacion, AvisarPreguntarSiF"& _ 
                "echasNoValidas, username, password, idClient, idEstablishment, DefaultProduction"& _ 
                "Area, ActivarLog, Brimetia_user, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Brimetia_password, Brimetia_URL, Ul"& _ 
                "yses_chainId, Brimetia_propertyId, Brimetia_productId, Brimetia_productIdname"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      "& _ 
                "      Config_TraspasoHotel"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig_TraspasoHotel.Config_TraspasoHotelDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfig_TraspasoHotel.Config_TraspasoHotelDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig_TraspasoHotel.Config_TraspasoHotelDataTable = New DsConfig_TraspasoHotel.Config_TraspasoHotelDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig_TraspasoHotel.Config_TraspasoHotelDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig_TraspasoHotel) As Integer
            Return Me.Adapter.Update(dataSet, "Config_TraspasoHotel")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_TipoTraspaso As Decimal, ByVal Original_Ruta As String, ByVal Original_CodigoServicio As String, ByVal Original_DescripcionServicio As String, ByVal Original_CargarBaseTotal As Decimal, ByVal Original_Servidor As String, ByVal Original_Puerto As Decimal, ByVal Original_DesglosarBases As Boolean, ByVal Original_Incluir_NumTicket_EnCargos As Boolean, ByVal Original_ActivatOpcionFicheroHabitaciones As Boolean, ByVal Original_RutaFicheroHabitaciones As String, ByVal Original_AvisarPreguntarSiNoExisteFichero As Boolean, ByVal Original_AvisarPreguntarSiNoExisteHabitacion As Boolean, ByVal Original_AvisarPreguntarSiFechasNoValidas As Boolean, ByVal Original_username As String, ByVal Original_password As String, ByVal Original_idClient As String, ByVal Original_idEstablishment As String, ByVal Original_DefaultProductionArea As String, ByVal Original_ActivarLog As Boolean, ByVal Original_Brimetia_user As String, ByVal Original_Brimetia_password As String, ByVal Original_Brimetia_URL As String, ByVal Original_Brimetia_chainId As Decimal, ByVal Original_Brimetia_propertyId As Decimal, ByVal Original_Brimetia_productId As Decimal, ByVal Original_Brimetia_productIdname As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_TipoTraspaso,Decimal)
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Ruta,String)
            End If
            If (Original_CodigoServicio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoServicio")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CodigoServicio,String)
            End If
            If (Original_DescripcionServicio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionServicio")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DescripcionServicio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CargarBaseTotal,Decimal)
            If (Original_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Servidor")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Servidor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Puerto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DesglosarBases,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Incluir_NumTicket_EnCargos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ActivatOpcionFicheroHabitaciones,Boolean)
            If (Original_RutaFicheroHabitaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaFicheroHabitaciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_RutaFicheroHabitaciones,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_AvisarPreguntarSiNoExisteFichero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_AvisarPreguntarSiNoExisteHabitacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_AvisarPreguntarSiFechasNoValidas,Boolean)
            If (Original_username Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_username")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_username,String)
            End If
            If (Original_password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_password")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_password,String)
            End If
            If (Original_idClient Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_idClient")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_idClient,String)
            End If
            If (Original_idEstablishment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_idEstablishment")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_idEstablishment,String)
            End If
            If (Original_DefaultProductionArea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DefaultProductionArea")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_DefaultProductionArea,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_ActivarLog,Boolean)
            If (Original_Brimetia_user Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Brimetia_user")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Brimetia_user,String)
            End If
            If (Original_Brimetia_password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Brimetia_password")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Brimetia_password,String)
            End If
            If (Original_Brimetia_URL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Brimetia_URL")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Brimetia_URL,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Brimetia_chainId,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Brimetia_propertyId,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Brimetia_productId,Decimal)
            If (Original_Brimetia_productIdname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Brimetia_productIdname")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Brimetia_productIdname,String)
            End If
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal TipoTraspaso As Decimal, ByVal Ruta As String, ByVal CodigoServicio As String, ByVal DescripcionServicio As String, ByVal CargarBaseTotal As Decimal, ByVal Servidor As String, ByVal Puerto As Decimal, ByVal DesglosarBases As Boolean, ByVal Incluir_NumTicket_EnCargos As Boolean, ByVal ActivatOpcionFicheroHabitaciones As Boolean, ByVal RutaFicheroHabitaciones As String, ByVal AvisarPreguntarSiNoExisteFichero As Boolean, ByVal AvisarPreguntarSiNoExisteHabitacion As Boolean, ByVal AvisarPreguntarSiFechasNoValidas As Boolean, ByVal username As String, ByVal password As String, ByVal idClient As String, ByVal idEstablishment As String, ByVal DefaultProductionArea As String, ByVal ActivarLog As Boolean, ByVal Brimetia_user As String, ByVal Brimetia_password As String, ByVal Brimetia_URL As String, ByVal Brimetia_chainId As Decimal, ByVal Brimetia_propertyId As Decimal, ByVal Brimetia_productId As Decimal, ByVal Brimetia_productIdname As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(TipoTraspaso,Decimal)
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Ruta,String)
            End If
            If (CodigoServicio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoServicio")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CodigoServicio,String)
            End If
            If (DescripcionServicio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionServicio")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DescripcionServicio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CargarBaseTotal,Decimal)
            If (Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Servidor")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Servidor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Puerto,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DesglosarBases,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Incluir_NumTicket_EnCargos,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ActivatOpcionFicheroHabitaciones,Boolean)
            If (RutaFicheroHabitaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaFicheroHabitaciones")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RutaFicheroHabitaciones,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(AvisarPreguntarSiNoExisteFichero,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(AvisarPreguntarSiNoExisteHabitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(AvisarPreguntarSiFechasNoValidas,Boolean)
            If (username Is Nothing) Then
                Throw New Global.System.ArgumentNullException("username")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(username,String)
            End If
            If (password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("password")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(password,String)
            End If
            If (idClient Is Nothing) Then
                Throw New Global.System.ArgumentNullException("idClient")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(idClient,String)
            End If
            If (idEstablishment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("idEstablishment")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(idEstablishment,String)
            End If
            If (DefaultProductionArea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DefaultProductionArea")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DefaultProductionArea,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(ActivarLog,Boolean)
            If (Brimetia_user Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Brimetia_user")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Brimetia_user,String)
            End If
            If (Brimetia_password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Brimetia_password")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Brimetia_password,String)
            End If
            If (Brimetia_URL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Brimetia_URL")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Brimetia_URL,String)
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Brimetia_chainId,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Brimetia_propertyId,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Brimetia_productId,Decimal)
            If (Brimetia_productIdname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Brimetia_productIdname")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Brimetia_productIdname,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal TipoTraspaso As Decimal, ByVal Ruta As String, ByVal CodigoServicio As String, ByVal DescripcionServicio As String, ByVal CargarBaseTotal As Decimal, ByVal Servidor As String, ByVal Puerto As Decimal, ByVal DesglosarBases As Boolean, ByVal Incluir_NumTicket_EnCargos As Boolean, ByVal ActivatOpcionFicheroHabitaciones As Boolean, ByVal RutaFicheroHabitaciones As String, ByVal AvisarPreguntarSiNoExisteFichero As Boolean, ByVal AvisarPreguntarSiNoExisteHabitacion As Boolean, ByVal AvisarPreguntarSiFechasNoValidas As Boolean, ByVal username As String, ByVal password As String, ByVal idClient As String, ByVal idEstablishment As String, ByVal DefaultProductionArea As String, ByVal ActivarLog As Boolean, ByVal Brimetia_user As String, ByVal Brimetia_password As String, ByVal Brimetia_URL As String, ByVal Brimetia_chainId As Decimal, ByVal Brimetia_propertyId As Decimal, ByVal Brimetia_productId As Decimal, ByVal Brimetia_productIdname As String, ByVal Original_Terminal As Decimal, ByVal Original_TipoTraspaso As Decimal, ByVal Original_Ruta As String, ByVal Original_CodigoServicio As String, ByVal Original_DescripcionServicio As String, ByVal Original_CargarBaseTotal As Decimal, ByVal Original_Servidor As String, ByVal Original_Puerto As Decimal, ByVal Original_DesglosarBases As Boolean, ByVal Original_Incluir_NumTicket_EnCargos As Boolean, ByVal Original_ActivatOpcionFicheroHabitaciones As Boolean, ByVal Original_RutaFicheroHabitaciones As String, ByVal Original_AvisarPreguntarSiNoExisteFichero As Boolean, ByVal Original_AvisarPreguntarSiNoExisteHabitacion As Boolean, ByVal Original_AvisarPreguntarSiFechasNoValidas As Boolean, ByVal Original_username As String, ByVal Original_password As String, ByVal Original_idClient As String, ByVal Original_idEstablishment As String, ByVal Original_DefaultProductionArea As String, ByVal Original_ActivarLog As Boolean, ByVal Original_Brimetia_user As String, ByVal Original_Brimetia_password As String, ByVal Original_Brimetia_URL As String, ByVal Original_Brimetia_chainId As Decimal, ByVal Original_Brimetia_propertyId As Decimal, ByVal Original_Brimetia_productId As Decimal, ByVal Original_Brimetia_productIdname As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TipoTraspaso,Decimal)
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Ruta,String)
            End If
            If (CodigoServicio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoServicio")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CodigoServicio,String)
            End If
            If (DescripcionServicio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionServicio")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DescripcionServicio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CargarBaseTotal,Decimal)
            If (Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Servidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Puerto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DesglosarBases,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Incluir_NumTicket_EnCargos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ActivatOpcionFicheroHabitaciones,Boolean)
            If (RutaFicheroHabitaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaFicheroHabitaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(RutaFicheroHabitaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AvisarPreguntarSiNoExisteFichero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(AvisarPreguntarSiNoExisteHabitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AvisarPreguntarSiFechasNoValidas,Boolean)
            If (username Is Nothing) Then
                Throw New Global.System.ArgumentNullException("username")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(username,String)
            End If
            If (password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("password")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(password,String)
            End If
            If (idClient Is Nothing) Then
                Throw New Global.System.ArgumentNullException("idClient")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(idClient,String)
            End If
            If (idEstablishment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("idEstablishment")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(idEstablishment,String)
            End If
            If (DefaultProductionArea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DefaultProductionArea")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DefaultProductionArea,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ActivarLog,Boolean)
            If (Brimetia_user Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Brimetia_user")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Brimetia_user,String)
            End If
            If (Brimetia_password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Brimetia_password")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Brimetia_password,String)
            End If
            If (Brimetia_URL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Brimetia_URL")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Brimetia_URL,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Brimetia_chainId,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Brimetia_propertyId,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Brimetia_productId,Decimal)
            If (Brimetia_productIdname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Brimetia_productIdname")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Brimetia_productIdname,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_TipoTraspaso,Decimal)
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Ruta,String)
            End If
            If (Original_CodigoServicio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoServicio")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_CodigoServicio,String)
            End If
            If (Original_DescripcionServicio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionServicio")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_DescripcionServicio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_CargarBaseTotal,Decimal)
            If (Original_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Servidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Puerto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_DesglosarBases,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Incluir_NumTicket_EnCargos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_ActivatOpcionFicheroHabitaciones,Boolean)
            If (Original_RutaFicheroHabitaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaFicheroHabitaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_RutaFicheroHabitaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_AvisarPreguntarSiNoExisteFichero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_AvisarPreguntarSiNoExisteHabitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_AvisarPreguntarSiFechasNoValidas,Boolean)
            If (Original_username Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_username")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_username,String)
            End If
            If (Original_password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_password")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_password,String)
            End If
            If (Original_idClient Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_idClient")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_idClient,String)
            End If
            If (Original_idEstablishment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_idEstablishment")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_idEstablishment,String)
            End If
            If (Original_DefaultProductionArea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DefaultProductionArea")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_DefaultProductionArea,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_ActivarLog,Boolean)
            If (Original_Brimetia_user Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Brimetia_user")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Brimetia_user,String)
            End If
            If (Original_Brimetia_password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Brimetia_password")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Brimetia_password,String)
            End If
            If (Original_Brimetia_URL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Brimetia_URL")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Brimetia_URL,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Brimetia_chainId,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Brimetia_propertyId,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Brimetia_productId,Decimal)
            If (Original_Brimetia_productIdname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Brimetia_productIdname")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Brimetia_productIdname,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal TipoTraspaso As Decimal, ByVal Ruta As String, ByVal CodigoServicio As String, ByVal DescripcionServicio As String, ByVal CargarBaseTotal As Decimal, ByVal Servidor As String, ByVal Puerto As Decimal, ByVal DesglosarBases As Boolean, ByVal Incluir_NumTicket_EnCargos As Boolean, ByVal ActivatOpcionFicheroHabitaciones As Boolean, ByVal RutaFicheroHabitaciones As String, ByVal AvisarPreguntarSiNoExisteFichero As Boolean, ByVal AvisarPreguntarSiNoExisteHabitacion As Boolean, ByVal AvisarPreguntarSiFechasNoValidas As Boolean, ByVal username As String, ByVal password As String, ByVal idClient As String, ByVal idEstablishment As String, ByVal DefaultProductionArea As String, ByVal ActivarLog As Boolean, ByVal Brimetia_user As String, ByVal Brimetia_password As String, ByVal Brimetia_URL As String, ByVal Brimetia_chainId As Decimal, ByVal Brimetia_propertyId As Decimal, ByVal Brimetia_productId As Decimal, ByVal Brimetia_productIdname As String, ByVal Original_Terminal As Decimal, ByVal Original_TipoTraspaso As Decimal, ByVal Original_Ruta As String, ByVal Original_CodigoServicio As String, ByVal Original_DescripcionServicio As String, ByVal Original_CargarBaseTotal As Decimal, ByVal Original_Servidor As String, ByVal Original_Puerto As Decimal, ByVal Original_DesglosarBases As Boolean, ByVal Original_Incluir_NumTicket_EnCargos As Boolean, ByVal Original_ActivatOpcionFicheroHabitaciones As Boolean, ByVal Original_RutaFicheroHabitaciones As String, ByVal Original_AvisarPreguntarSiNoExisteFichero As Boolean, ByVal Original_AvisarPreguntarSiNoExisteHabitacion As Boolean, ByVal Original_AvisarPreguntarSiFechasNoValidas As Boolean, ByVal Original_username As String, ByVal Original_password As String, ByVal Original_idClient As String, ByVal Original_idEstablishment As String, ByVal Original_DefaultProductionArea As String, ByVal Original_ActivarLog As Boolean, ByVal Original_Brimetia_user As String, ByVal Original_Brimetia_password As String, ByVal Original_Brimetia_URL As String, ByVal Original_Brimetia_chainId As Decimal, ByVal Original_Brimetia_propertyId As Decimal, ByVal Original_Brimetia_productId As Decimal, ByVal Original_Brimetia_productIdname As String) As Integer
            Return Me.Update(Original_Terminal, TipoTraspaso, Ruta, CodigoServicio, DescripcionServicio, CargarBaseTotal, Servidor, Puerto, DesglosarBases, Incluir_NumTicket_EnCargos, ActivatOpcionFicheroHabitaciones, RutaFicheroHabitaciones, AvisarPreguntarSiNoExisteFichero, AvisarPreguntarSiNoExisteHabitacion, AvisarPreguntarSiFechasNoValidas, username, password, idClient, idEstablishment, DefaultProductionArea, ActivarLog, Brimetia_user, Brimetia_password, Brimetia_URL, Brimetia_chainId, Brimetia_propertyId, Brimetia_productId, Brimetia_productIdname, Original_Terminal, Original_TipoTraspaso, Original_Ruta, Original_CodigoServicio, Original_DescripcionServicio, Original_CargarBaseTotal, Original_Servidor, Original_Puerto, Original_DesglosarBases, Original_Incluir_NumTicket_EnCargos, Original_ActivatOpcionFicheroHabitaciones, Original_RutaFicheroHabitaciones, Original_AvisarPreguntarSiNoExisteFichero, Original_AvisarPreguntarSiNoExisteHabitacion, Original_AvisarPreguntarSiFechasNoValidas, Original_username, Original_password, Original_idClient, Original_idEstablishment, Original_DefaultProductionArea, Original_ActivarLog, Original_Brimetia_user, Original_Brimetia_password, Original_Brimetia_URL, Original_Brimetia_chainId, Original_Brimetia_propertyId, Original_Brimetia_productId, Original_Brimetia_productIdname)
        End Function
    End Class
    
End Namespace
