Namespace DsVisaHistoricoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Visa_HistoricoTableAdapter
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
            tableMapping.DataSetTable = "Visa_Historico"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Movimiento", "Movimiento")
            tableMapping.ColumnMappings.Add("TipoOperacion", "TipoOperacion")
            tableMapping.ColumnMappings.Add("Comercio", "Comercio")
            tableMapping.ColumnMappings.Add("FechaTpv", "FechaTpv")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Autorizacion", "Autorizacion")
            tableMapping.ColumnMappings.Add("Operacion", "Operacion")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Tarjeta", "Tarjeta")
            tableMapping.ColumnMappings.Add("PedirFirma", "PedirFirma")
            tableMapping.ColumnMappings.Add("ModoAutorizacion", "ModoAutorizacion")
            tableMapping.ColumnMappings.Add("ARC", "ARC")
            tableMapping.ColumnMappings.Add("ModoEntrada", "ModoEntrada")
            tableMapping.ColumnMappings.Add("ModoVerificacion", "ModoVerificacion")
            tableMapping.ColumnMappings.Add("HCP", "HCP")
            tableMapping.ColumnMappings.Add("Aplicacion", "Aplicacion")
            tableMapping.ColumnMappings.Add("EtiquetaAplicacion", "EtiquetaAplicacion")
            tableMapping.ColumnMappings.Add("Referencia", "Referencia")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("Devuelta", "Devuelta")
            tableMapping.ColumnMappings.Add("TipoPasarela", "TipoPasarela")
            tableMapping.ColumnMappings.Add("TipoTpvpc", "TipoTpvpc")
            tableMapping.ColumnMappings.Add("Telefono", "Telefono")
            tableMapping.ColumnMappings.Add("ReferenciaDOC", "ReferenciaDOC")
            tableMapping.ColumnMappings.Add("Centro", "Centro")
            tableMapping.ColumnMappings.Add("NumSerieTerminal", "NumSerieTerminal")
            tableMapping.ColumnMappings.Add("NomBanco", "NomBanco")
            tableMapping.ColumnMappings.Add("NumSecuencia", "NumSecuencia")
            tableMapping.ColumnMappings.Add("Sesion", "Sesion")
            tableMapping.ColumnMappings.Add("AID", "AID")
            tableMapping.ColumnMappings.Add("Contactless", "Contactless")
            tableMapping.ColumnMappings.Add("RTSId", "RTSId")
            tableMapping.ColumnMappings.Add("DCC", "DCC")
            tableMapping.ColumnMappings.Add("Localidad", "Localidad")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Visa_Historico] WHERE (([Terminal] = @Original_Terminal) AND ([Movi"& _ 
                "miento] = @Original_Movimiento) AND ([TipoOperacion] = @Original_TipoOperacion) "& _ 
                "AND ([Comercio] = @Original_Comercio) AND ([FechaTpv] = @Original_FechaTpv) AND ("& _ 
                "[Fecha] = @Original_Fecha) AND ([Autorizacion] = @Original_Autorizacion) AND ([O"& _ 
                "peracion] = @Original_Operacion) AND ([Importe] = @Original_Importe) AND ([Tarje"& _ 
                "ta] = @Original_Tarjeta) AND ([PedirFirma] = @Original_PedirFirma) AND ([ModoAut"& _ 
                "orizacion] = @Original_ModoAutorizacion) AND ([ARC] = @Original_ARC) AND ([ModoE"& _ 
                "ntrada] = @Original_ModoEntrada) AND ([ModoVerificacion] = @Original_ModoVerific"& _ 
                "acion) AND ([HCP] = @Original_HCP) AND ([Aplicacion] = @Original_Aplicacion) AND"& _ 
                " ([EtiquetaAplicacion] = @Original_EtiquetaAplicacion) AND ([Referencia] = @Orig"& _ 
                "inal_Referencia) AND ([Empleado] = @Original_Empleado) AND ([Devuelta] = @Origin"& _ 
                "al_Devuelta) AND ([TipoPasarela] = @Original_TipoPasarela) AND ([TipoTpvpc] = @O"& _ 
                "riginal_TipoTpvpc) AND ([Telefono] = @Original_Telefono) AND ([ReferenciaDOC] = "& _ 
                "@Original_ReferenciaDOC) AND ([Centro] = @Original_Centro) AND ([NumSerieTermina"& _ 
                "l] = @Original_NumSerieTerminal) AND ([NomBanco] = @Original_NomBanco) AND ([NumS"& _ 
                "ecuencia] = @Original_NumSecuencia) AND ([Sesion] = @Original_Sesion) AND ([AID]"& _ 
                " = @Original_AID) AND ([Contactless] = @Original_Contactless) AND ([RTSId] = @Or"& _ 
                "iginal_RTSId) AND ([DCC] = @Original_DCC) AND ([Localidad] = @Original_Localidad"& _ 
                "))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Movimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Movimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoOperacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoOperacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comercio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaTpv", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Autorizacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Autorizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Operacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tarjeta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedirFirma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirFirma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoAutorizacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoAutorizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoEntrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoEntrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoVerificacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoVerificacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HCP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EtiquetaAplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EtiquetaAplicacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devuelta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devuelta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoPasarela", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPasarela", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoTpvpc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoTpvpc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReferenciaDOC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferenciaDOC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Centro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Centro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumSerieTerminal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSerieTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NomBanco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomBanco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumSecuencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSecuencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sesion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sesion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contactless", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contactless", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RTSId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RTSId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DCC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DCC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Localidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Localidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Visa_Historico] ([Terminal], [Movimiento], [TipoOperacion], [Comerci"& _ 
                "o], [FechaTpv], [Fecha], [Autorizacion], [Operacion], [Importe], [Tarjeta], [Ped"& _ 
                "irFirma], [ModoAutorizacion], [ARC], [ModoEntrada], [ModoVerificacion], [HCP], ["& _ 
                "Aplicacion], [EtiquetaAplicacion], [Referencia], [Empleado], [Devuelta], [TipoPas"& _ 
                "arela], [TipoTpvpc], [Telefono], [ReferenciaDOC], [Centro], [NumSerieTerminal], ["& _ 
                "NomBanco], [NumSecuencia], [Sesion], [AID], [Contactless], [RTSId], [DCC], [Local"& _ 
                "idad]) VALUES (@Terminal, @Movimiento, @TipoOperacion, @Comercio, @FechaTpv, @Fe"& _ 
                "cha, @Autorizacion, @Operacion, @Importe, @Tarjeta, @PedirFirma, @ModoAutorizaci"& _ 
                "on, @ARC, @ModoEntrada, @ModoVerificacion, @HCP, @Aplicacion, @EtiquetaAplicacio"& _ 
                "n, @Referencia, @Empleado, @Devuelta, @TipoPasarela, @TipoTpvpc, @Telefono, @Ref"& _ 
                "erenciaDOC, @Centro, @NumSerieTerminal, @NomBanco, @NumSecuencia, @Sesion, @AID,"& _ 
                " @Contactless, @RTSId, @DCC, @Localidad);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Movimiento,"& _ 
                " TipoOperacion, Comercio, FechaTpv, Fecha, Autorizacion, Operacion, Importe, Tarj"& _ 
                "eta, PedirFirma, ModoAutorizacion, ARC, ModoEntrada, ModoVerificacion, HCP, Apli"& _ 
                "cacion, EtiquetaAplicacion, Referencia, Empleado, Devuelta, TipoPasarela, TipoTp"& _ 
                "vpc, Telefono, ReferenciaDOC, Centro, NumSerieTerminal, NomBanco, NumSecuencia, "& _ 
                "Sesion, AID, Contactless, RTSId, DCC, Localidad FROM Visa_Historico WHERE (Movim"& _ 
                "iento = @Movimiento) AND (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Movimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Movimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoOperacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoOperacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comercio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaTpv", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Autorizacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Autorizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Operacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tarjeta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedirFirma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirFirma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoAutorizacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoAutorizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoEntrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoEntrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoVerificacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoVerificacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HCP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EtiquetaAplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EtiquetaAplicacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devuelta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devuelta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPasarela", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPasarela", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoTpvpc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoTpvpc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferenciaDOC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferenciaDOC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Centro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Centro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumSerieTerminal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSerieTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomBanco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomBanco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumSecuencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSecuencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sesion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sesion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contactless", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contactless", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RTSId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RTSId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DCC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Localidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Localidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Visa_Historico] SET [Terminal] = @Terminal, [Movimiento] = @Movimiento, ["& _ 
                "TipoOperacion] = @TipoOperacion, [Comercio] = @Comercio, [FechaTpv] = @FechaTpv,"& _ 
                " [Fecha] = @Fecha, [Autorizacion] = @Autorizacion, [Operacion] = @Operacion, [Im"& _ 
                "porte] = @Importe, [Tarjeta] = @Tarjeta, [PedirFirma] = @PedirFirma, [ModoAutori"& _ 
                "zacion] = @ModoAutorizacion, [ARC] = @ARC, [ModoEntrada] = @ModoEntrada, [ModoVe"& _ 
                "rificacion] = @ModoVerificacion, [HCP] = @HCP, [Aplicacion] = @Aplicacion, [Etiq"& _ 
                "uetaAplicacion] = @EtiquetaAplicacion, [Referencia] = @Referencia, [Empleado] = "& _ 
                "@Empleado, [Devuelta] = @Devuelta, [TipoPasarela] = @TipoPasarela, [TipoTpvpc] ="& _ 
                " @TipoTpvpc, [Telefono] = @Telefono, [ReferenciaDOC] = @ReferenciaDOC, [Centro] ="& _ 
                " @Centro, [NumSerieTerminal] = @NumSerieTerminal, [NomBanco] = @NomBanco, [NumSe"& _ 
                "cuencia] = @NumSecuencia, [Sesion] = @Sesion, [AID] = @AID, [Contactless] = @Con"& _ 
                "tactless, [RTSId] = @RTSId, [DCC] = @DCC, [Localidad] = @Localidad WHERE (([Term"& _ 
                "inal] = @Original_Terminal) AND ([Movimiento] = @Original_Movimiento) AND "& _ 
                "([TipoOperacion] = @Original_TipoOperacion) AND ([Comercio] = @Original_Comercio) AND "& _ 
                "([FechaTpv] = @Original_FechaTpv) AND ([Fecha] = @Original_Fecha) AND "& _ 
                "([Autorizacion] = @Original_Autorizacion) AND ([Operacion] = @Original_Operacion) AND "& _ 
                "([Importe] = @Original_Importe) AND ([Tarjeta] = @Original_Tarjeta) AND "& _ 
                "([PedirFirma] = @Original_PedirFirma) AND ([ModoAutorizacion] = @Original_ModoAutorizacion) AND "& _ 
                "([ARC] = @Original_ARC) AND ([ModoEntrada] = @Original_ModoEntrada) AND "& _ 
                "([ModoVerificacion] = @Original_ModoVerificacion) AND ([HCP] = @Original_HCP) AND "& _ 
                "([Aplicacion] = @Original_Aplicacion) AND ([EtiquetaAplicacion] = @Original_EtiquetaAplicacion) AND "& _ 
                "([Referencia] = @Original_Referencia) AND ([Empleado] = @Original_Empleado) AND "& _ 
                "([Devuelta] = @Original_Devuelta) AND ([TipoPasarela] = @Original_TipoPasarela) AND "& _ 
                "([TipoTpvpc] = @Original_TipoTpvpc) AND ([Telefono] = @Original_Telefono) AND "& _ 
                "([ReferenciaDOC] = @Original_ReferenciaDOC) AND ([Centro] = @Original_Centro) AND "& _ 
                "([NumSerieTerminal] = @Original_NumSerieTerminal) AND ([NomBanco] = @Original_NomBanco) AND "& _ 
                "([NumSecuencia] = @Original_NumSecuencia) AND ([Sesion] = @Original_Sesion) AND "& _ 
                "([AID] = @Original_AID) AND ([Contactless] = @Original_Contactless) AND "& _ 
                "([RTSId] = @Original_RTSId) AND ([DCC] = @Original_DCC) AND ([Localidad] = @Original_Localidad));"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "Terminal, Movimiento, TipoOperacion, Comercio, FechaTpv, Fecha, Autorizacion, Op"& _ 
                "eracion, Importe, Tarjeta, PedirFirma, ModoAutorizacion, ARC, ModoEntrada, ModoV"& _ 
                "erificacion, HCP, Aplicacion, EtiquetaAplicacion, Referencia, Empleado, Devuelta"& _ 
                ", TipoPasarela, TipoTpvpc, Telefono, ReferenciaDOC, Centro, NumSerieTerminal, No"& _ 
                "mBanco, NumSecuencia, Sesion, AID, Contactless, RTSId, DCC, Localidad FROM Visa_"& _ 
                "Historico WHERE (Movimiento = @Movimiento) AND (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Movimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Movimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoOperacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoOperacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comercio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaTpv", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Autorizacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Autorizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Operacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tarjeta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedirFirma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirFirma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoAutorizacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoAutorizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoEntrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoEntrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoVerificacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoVerificacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HCP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HCP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EtiquetaAplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EtiquetaAplicacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devuelta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devuelta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPasarela", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPasarela", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoTpvpc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoTpvpc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferenciaDOC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferenciaDOC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Centro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Centro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumSerieTerminal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSerieTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomBanco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomBanco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumSecuencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSecuencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sesion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sesion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contactless", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contactless", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RTSId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RTSId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DCC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Localidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Localidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Movimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Movimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoOperacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoOperacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comercio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaTpv", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Autorizacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Autorizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Operacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tarjeta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedirFirma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirFirma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoAutorizacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoAutorizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoEntrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoEntrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoVerificacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoVerificacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HCP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HCP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EtiquetaAplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EtiquetaAplicacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devuelta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devuelta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoPasarela", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPasarela", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoTpvpc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoTpvpc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReferenciaDOC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferenciaDOC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Centro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Centro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumSerieTerminal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSerieTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NomBanco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomBanco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumSecuencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSecuencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sesion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sesion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contactless", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contactless", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RTSId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RTSId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DCC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DCC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Localidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Localidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Movimiento, TipoOperacion, Comercio, FechaTpv, Fecha, Aut"& _ 
                "orizacion, Operacion, Importe, Tarjeta, PedirFirma, ModoAutorizacion, ARC, ModoE"& _ 
                "ntrada, ModoVerificacion, HCP, Aplicacion, EtiquetaAplicacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         Referencia, Empleado, Devuelta, TipoPasarela, TipoTpvpc, Telefono, Refer"& _ 
                "enciaDOC, Centro, NumSerieTerminal, NomBanco, NumSecuencia, Sesion, AID, Contactl"& _ 
                "ess, RTSId, DCC, Localidad"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Visa_Historico"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsVisaHistorico.Visa_HistoricoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsVisaHistorico.Visa_HistoricoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsVisaHistorico.Visa_HistoricoDataTable = New DsVisaHistorico.Visa_HistoricoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsVisaHistorico.Visa_HistoricoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsVisaHistorico) As Integer
            Return Me.Adapter.Update(dataSet, "Visa_Historico")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Movimiento As Decimal, ByVal Original_TipoOperacion As Decimal, ByVal Original_Comercio As String, ByVal Original_FechaTpv As Date, ByVal Original_Fecha As Date, ByVal Original_Autorizacion As String, ByVal Original_Operacion As String, ByVal Original_Importe As Decimal, ByVal Original_Tarjeta As String, ByVal Original_PedirFirma As Boolean, ByVal Original_ModoAutorizacion As String, ByVal Original_ARC As String, ByVal Original_ModoEntrada As String, ByVal Original_ModoVerificacion As String, ByVal Original_HCP As String, ByVal Original_Aplicacion As String, ByVal Original_EtiquetaAplicacion As String, ByVal Original_Referencia As String, ByVal Original_Empleado As Decimal, ByVal Original_Devuelta As Boolean, ByVal Original_TipoPasarela As Integer, ByVal Original_TipoTpvpc As Integer, ByVal Original_Telefono As String, ByVal Original_ReferenciaDOC As String, ByVal Original_Centro As String, ByVal Original_NumSerieTerminal As String, ByVal Original_NomBanco As String, ByVal Original_NumSecuencia As String, ByVal Original_Sesion As String, ByVal Original_AID As String, ByVal Original_Contactless As Boolean, ByVal Original_RTSId As String, ByVal Original_DCC As Boolean, ByVal Original_Localidad As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Movimiento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TipoOperacion,Decimal)
            If (Original_Comercio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comercio")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Comercio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_FechaTpv,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Fecha,Date)
            If (Original_Autorizacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Autorizacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Autorizacion,String)
            End If
            If (Original_Operacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Operacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Operacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Importe,Decimal)
            If (Original_Tarjeta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tarjeta")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tarjeta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_PedirFirma,Boolean)
            If (Original_ModoAutorizacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModoAutorizacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ModoAutorizacion,String)
            End If
            If (Original_ARC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ARC")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ARC,String)
            End If
            If (Original_ModoEntrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModoEntrada")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ModoEntrada,String)
            End If
            If (Original_ModoVerificacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModoVerificacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ModoVerificacion,String)
            End If
            If (Original_HCP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HCP")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_HCP,String)
            End If
            If (Original_Aplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Aplicacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Aplicacion,String)
            End If
            If (Original_EtiquetaAplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EtiquetaAplicacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_EtiquetaAplicacion,String)
            End If
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Referencia,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Devuelta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_TipoPasarela,Integer)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_TipoTpvpc,Integer)
            If (Original_Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Telefono,String)
            End If
            If (Original_ReferenciaDOC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ReferenciaDOC")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_ReferenciaDOC,String)
            End If
            If (Original_Centro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Centro")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Centro,String)
            End If
            If (Original_NumSerieTerminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumSerieTerminal")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_NumSerieTerminal,String)
            End If
            If (Original_NomBanco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NomBanco")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_NomBanco,String)
            End If
            If (Original_NumSecuencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumSecuencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_NumSecuencia,String)
            End If
            If (Original_Sesion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sesion")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Sesion,String)
            End If
            If (Original_AID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AID")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_AID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Contactless,Boolean)
            If (Original_RTSId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RTSId")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_RTSId,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_DCC,Boolean)
            If (Original_Localidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Localidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Localidad,String)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Movimiento As Decimal, ByVal TipoOperacion As Decimal, ByVal Comercio As String, ByVal FechaTpv As Date, ByVal Fecha As Date, ByVal Autorizacion As String, ByVal Operacion As String, ByVal Importe As Decimal, ByVal Tarjeta As String, ByVal PedirFirma As Boolean, ByVal ModoAutorizacion As String, ByVal ARC As String, ByVal ModoEntrada As String, ByVal ModoVerificacion As String, ByVal HCP As String, ByVal Aplicacion As String, ByVal EtiquetaAplicacion As String, ByVal Referencia As String, ByVal Empleado As Decimal, ByVal Devuelta As Boolean, ByVal TipoPasarela As Integer, ByVal TipoTpvpc As Integer, ByVal Telefono As String, ByVal ReferenciaDOC As String, ByVal Centro As String, ByVal NumSerieTerminal As String, ByVal NomBanco As String, ByVal NumSecuencia As String, ByVal Sesion As String, ByVal AID As String, ByVal Contactless As Boolean, ByVal RTSId As String, ByVal DCC As Boolean, ByVal Localidad As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Movimiento,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(TipoOperacion,Decimal)
            If (Comercio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comercio")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Comercio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(FechaTpv,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fecha,Date)
            If (Autorizacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Autorizacion")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Autorizacion,String)
            End If
            If (Operacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Operacion")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Operacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Importe,Decimal)
            If (Tarjeta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tarjeta")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tarjeta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(PedirFirma,Boolean)
            If (ModoAutorizacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModoAutorizacion")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ModoAutorizacion,String)
            End If
            If (ARC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ARC")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ARC,String)
            End If
            If (ModoEntrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModoEntrada")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ModoEntrada,String)
            End If
            If (ModoVerificacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModoVerificacion")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ModoVerificacion,String)
            End If
            If (HCP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HCP")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(HCP,String)
            End If
            If (Aplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Aplicacion")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Aplicacion,String)
            End If
            If (EtiquetaAplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EtiquetaAplicacion")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(EtiquetaAplicacion,String)
            End If
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Referencia,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Devuelta,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(TipoPasarela,Integer)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(TipoTpvpc,Integer)
            If (Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Telefono,String)
            End If
            If (ReferenciaDOC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReferenciaDOC")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ReferenciaDOC,String)
            End If
            If (Centro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Centro")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Centro,String)
            End If
            If (NumSerieTerminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumSerieTerminal")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(NumSerieTerminal,String)
            End If
            If (NomBanco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NomBanco")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(NomBanco,String)
            End If
            If (NumSecuencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumSecuencia")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(NumSecuencia,String)
            End If
            If (Sesion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sesion")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Sesion,String)
            End If
            If (AID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AID")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(AID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Contactless,Boolean)
            If (RTSId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RTSId")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RTSId,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(DCC,Boolean)
            If (Localidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Localidad")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Localidad,String)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Movimiento As Decimal, ByVal TipoOperacion As Decimal, ByVal Comercio As String, ByVal FechaTpv As Date, ByVal Fecha As Date, ByVal Autorizacion As String, ByVal Operacion As String, ByVal Importe As Decimal, ByVal Tarjeta As String, ByVal PedirFirma As Boolean, ByVal ModoAutorizacion As String, ByVal ARC As String, ByVal ModoEntrada As String, ByVal ModoVerificacion As String, ByVal HCP As String, ByVal Aplicacion As String, ByVal EtiquetaAplicacion As String, ByVal Referencia As String, ByVal Empleado As Decimal, ByVal Devuelta As Boolean, ByVal TipoPasarela As Integer, ByVal TipoTpvpc As Integer, ByVal Telefono As String, ByVal ReferenciaDOC As String, ByVal Centro As String, ByVal NumSerieTerminal As String, ByVal NomBanco As String, ByVal NumSecuencia As String, ByVal Sesion As String, ByVal AID As String, ByVal Contactless As Boolean, ByVal RTSId As String, ByVal DCC As Boolean, ByVal Localidad As String, ByVal Original_Terminal As Decimal, ByVal Original_Movimiento As Decimal, ByVal Original_TipoOperacion As Decimal, ByVal Original_Comercio As String, ByVal Original_FechaTpv As Date, ByVal Original_Fecha As Date, ByVal Original_Autorizacion As String, ByVal Original_Operacion As String, ByVal Original_Importe As Decimal, ByVal Original_Tarjeta As String, ByVal Original_PedirFirma As Boolean, ByVal Original_ModoAutorizacion As String, ByVal Original_ARC As String, ByVal Original_ModoEntrada As String, ByVal Original_ModoVerificacion As String, ByVal Original_HCP As String, ByVal Original_Aplicacion As String, ByVal Original_EtiquetaAplicacion As String, ByVal Original_Referencia As String, ByVal Original_Empleado As Decimal, ByVal Original_Devuelta As Boolean, ByVal Original_TipoPasarela As Integer, ByVal Original_TipoTpvpc As Integer, ByVal Original_Telefono As String, ByVal Original_ReferenciaDOC As String, ByVal Original_Centro As String, ByVal Original_NumSerieTerminal As String, ByVal Original_NomBanco As String, ByVal Original_NumSecuencia As String, ByVal Original_Sesion As String, ByVal Original_AID As String, ByVal Original_Contactless As Boolean, ByVal Original_RTSId As String, ByVal Original_DCC As Boolean, ByVal Original_Localidad As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Movimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TipoOperacion,Decimal)
            If (Comercio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comercio")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Comercio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FechaTpv,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fecha,Date)
            If (Autorizacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Autorizacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Autorizacion,String)
            End If
            If (Operacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Operacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Operacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Importe,Decimal)
            If (Tarjeta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tarjeta")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Tarjeta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PedirFirma,Boolean)
            If (ModoAutorizacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModoAutorizacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ModoAutorizacion,String)
            End If
            If (ARC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ARC")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ARC,String)
            End If
            If (ModoEntrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModoEntrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ModoEntrada,String)
            End If
            If (ModoVerificacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModoVerificacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ModoVerificacion,String)
            End If
            If (HCP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HCP")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(HCP,String)
            End If
            If (Aplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Aplicacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Aplicacion,String)
            End If
            If (EtiquetaAplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EtiquetaAplicacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(EtiquetaAplicacion,String)
            End If
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Referencia,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Devuelta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TipoPasarela,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(TipoTpvpc,Integer)
            If (Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Telefono,String)
            End If
            If (ReferenciaDOC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReferenciaDOC")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ReferenciaDOC,String)
            End If
            If (Centro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Centro")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Centro,String)
            End If
            If (NumSerieTerminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumSerieTerminal")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(NumSerieTerminal,String)
            End If
            If (NomBanco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NomBanco")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(NomBanco,String)
            End If
            If (NumSecuencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumSecuencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(NumSecuencia,String)
            End If
            If (Sesion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sesion")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Sesion,String)
            End If
            If (AID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AID")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(AID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Contactless,Boolean)
            If (RTSId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RTSId")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(RTSId,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DCC,Boolean)
            If (Localidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Localidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Localidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Movimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_TipoOperacion,Decimal)
            If (Original_Comercio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comercio")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Comercio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_FechaTpv,Date)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Fecha,Date)
            If (Original_Autorizacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Autorizacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Autorizacion,String)
            End If
            If (Original_Operacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Operacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Operacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Importe,Decimal)
            If (Original_Tarjeta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tarjeta")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Tarjeta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_PedirFirma,Boolean)
            If (Original_ModoAutorizacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModoAutorizacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_ModoAutorizacion,String)
            End If
            If (Original_ARC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ARC")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_ARC,String)
            End If
            If (Original_ModoEntrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModoEntrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_ModoEntrada,String)
            End If
            If (Original_ModoVerificacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModoVerificacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_ModoVerificacion,String)
            End If
            If (Original_HCP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HCP")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_HCP,String)
            End If
            If (Original_Aplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Aplicacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Aplicacion,String)
            End If
            If (Original_EtiquetaAplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EtiquetaAplicacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_EtiquetaAplicacion,String)
            End If
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Referencia,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Devuelta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_TipoPasarela,Integer)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_TipoTpvpc,Integer)
            If (Original_Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Telefono,String)
            End If
            If (Original_ReferenciaDOC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ReferenciaDOC")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_ReferenciaDOC,String)
            End If
            If (Original_Centro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Centro")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Centro,String)
            End If
            If (Original_NumSerieTerminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumSerieTerminal")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_NumSerieTerminal,String)
            End If
            If (Original_NomBanco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NomBanco")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_NomBanco,String)
            End If
            If (Original_NumSecuencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumSecuencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_NumSecuencia,String)
            End If
            If (Original_Sesion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sesion")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Sesion,String)
            End If
            If (Original_AID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AID")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_AID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Contactless,Boolean)
            If (Original_RTSId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RTSId")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_RTSId,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_DCC,Boolean)
            If (Original_Localidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Localidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Localidad,String)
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
        Public Overloads Overridable Function Update(ByVal TipoOperacion As Decimal, ByVal Comercio As String, ByVal FechaTpv As Date, ByVal Fecha As Date, ByVal Autorizacion As String, ByVal Operacion As String, ByVal Importe As Decimal, ByVal Tarjeta As String, ByVal PedirFirma As Boolean, ByVal ModoAutorizacion As String, ByVal ARC As String, ByVal ModoEntrada As String, ByVal ModoVerificacion As String, ByVal HCP As String, ByVal Aplicacion As String, ByVal EtiquetaAplicacion As String, ByVal Referencia As String, ByVal Empleado As Decimal, ByVal Devuelta As Boolean, ByVal TipoPasarela As Integer, ByVal TipoTpvpc As Integer, ByVal Telefono As String, ByVal ReferenciaDOC As String, ByVal Centro As String, ByVal NumSerieTerminal As String, ByVal NomBanco As String, ByVal NumSecuencia As String, ByVal Sesion As String, ByVal AID As String, ByVal Contactless As Boolean, ByVal RTSId As String, ByVal DCC As Boolean, ByVal Localidad As String, ByVal Original_Terminal As Decimal, ByVal Original_Movimiento As Decimal, ByVal Original_TipoOperacion As Decimal, ByVal Original_Comercio As String, ByVal Original_FechaTpv As Date, ByVal Original_Fecha As Date, ByVal Original_Autorizacion As String, ByVal Original_Operacion As String, ByVal Original_Importe As Decimal, ByVal Original_Tarjeta As String, ByVal Original_PedirFirma As Boolean, ByVal Original_ModoAutorizacion As String, ByVal Original_ARC As String, ByVal Original_ModoEntrada As String, ByVal Original_ModoVerificacion As String, ByVal Original_HCP As String, ByVal Original_Aplicacion As String, ByVal Original_EtiquetaAplicacion As String, ByVal Original_Referencia As String, ByVal Original_Empleado As Decimal, ByVal Original_Devuelta As Boolean, ByVal Original_TipoPasarela As Integer, ByVal Original_TipoTpvpc As Integer, ByVal Original_Telefono As String, ByVal Original_ReferenciaDOC As String, ByVal Original_Centro As String, ByVal Original_NumSerieTerminal As String, ByVal Original_NomBanco As String, ByVal Original_NumSecuencia As String, ByVal Original_Sesion As String, ByVal Original_AID As String, ByVal Original_Contactless As Boolean, ByVal Original_RTSId As String, ByVal Original_DCC As Boolean, ByVal Original_Localidad As String) As Integer
            Return Me.Update(Original_Terminal, Original_Movimiento, TipoOperacion, Comercio, FechaTpv, Fecha, Autorizacion, Operacion, Importe, Tarjeta, PedirFirma, ModoAutorizacion, ARC, ModoEntrada, ModoVerificacion, HCP, Aplicacion, EtiquetaAplicacion, Referencia, Empleado, Devuelta, TipoPasarela, TipoTpvpc, Telefono, ReferenciaDOC, Centro, NumSerieTerminal, NomBanco, NumSecuencia, Sesion, AID, Contactless, RTSId, DCC, Localidad, Original_Terminal, Original_Movimiento, Original_TipoOperacion, Original_Comercio, Original_FechaTpv, Original_Fecha, Original_Autorizacion, Original_Operacion, Original_Importe, Original_Tarjeta, Original_PedirFirma, Original_ModoAutorizacion, Original_ARC, Original_ModoEntrada, Original_ModoVerificacion, Original_HCP, Original_Aplicacion, Original_EtiquetaAplicacion, Original_Referencia, Original_Empleado, Original_Devuelta, Original_TipoPasarela, Original_TipoTpvpc, Original_Telefono, Original_ReferenciaDOC, Original_Centro, Original_NumSerieTerminal, Original_NomBanco, Original_NumSecuencia, Original_Sesion, Original_AID, Original_Contactless, Original_RTSId, Original_DCC, Original_Localidad)
        End Function
    End Class
    
End Namespace
