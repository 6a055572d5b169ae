Namespace DsPreciosProgramadosTableAdapters
    
    Partial Public Class PreciosProgramados_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Perfil, Tipo, Linea, Articulo, Descripcion, Pvp1, Pvp2, "& _ 
                "Pvp3, Pvp4, Pvp5, Pvp1_Proporcion2, Pvp1_Proporcion3, Pvp1_Proporcion4, Pvp1_Pr"& _ 
                "oporcion5, Pvp1_Proporcion6, Pvp1_Proporcion7, Pvp1_Proporcion8, Pvp1_Proporcion"& _ 
                "9, Pvp2_Proporcion2, Pvp2_Proporcion3, Pvp2_Proporcion4, Pvp2_Proporcion5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                     Pvp2_Proporcion6, Pvp2_Proporcion7, Pvp2_Proporcion8, Pvp"& _ 
                "2_Proporcion9, Pvp3_Proporcion2, Pvp3_Proporcion3, Pvp3_Proporcion4, Pvp3_Propor"& _ 
                "cion5, Pvp3_Proporcion6, Pvp3_Proporcion7, Pvp3_Proporcion8, Pvp3_Proporcion9, P"& _ 
                "vp4_Proporcion2, Pvp4_Proporcion3, Pvp4_Proporcion4, Pvp4_Proporcion5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                     Pvp4_Proporcion6, Pvp4_Proporcion7, Pvp4_Proporcion8, Pvp"& _ 
                "4_Proporcion9, Pvp5_Proporcion2, Pvp5_Proporcion3, Pvp5_Proporcion4, Pvp5_Propor"& _ 
                "cion5, Pvp5_Proporcion6, Pvp5_Proporcion7, Pvp5_Proporcion8, Pvp5_Proporcion9, P"& _ 
                "recio_Base_Combinado1, Precio_Base_Combinado2, Precio_Base_Combinado3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                     Precio_Base_Combinado4, Precio_Base_Combinado5, Precio_Au"& _ 
                "x_Combinado1, Precio_Aux_Combinado2, Precio_Aux_Combinado3, Precio_Aux_Combinado"& _ 
                "4, Precio_Aux_Combinado5, Precio_Rebajas1, Precio_Rebajas2, Precio_Rebajas3, Dto"& _ 
                "_Rebajas1, Dto_Rebajas2, Dto_Rebajas3, Dto1, Dto2, Dto3, Dto4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                     Dto5"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM           PreciosProgramados_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPreciosProgramados.PreciosProgramados_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPreciosProgramados.PreciosProgramados_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPreciosProgramados.PreciosProgramados_LineasDataTable = New DsPreciosProgramados.PreciosProgramados_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPreciosProgramados.PreciosProgramados_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPreciosProgramados) As Integer
            Return Me.Adapter.Update(dataSet, "PreciosProgramados_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Perfil As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Articulo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Pvp1 As Decimal, ByVal Original_Pvp2 As Decimal, ByVal Original_Pvp3 As Decimal, ByVal Original_Pvp4 As Decimal, ByVal Original_Pvp5 As Decimal, ByVal Original_Pvp1_Proporcion2 As Decimal, ByVal Original_Pvp1_Proporcion3 As Decimal, ByVal Original_Pvp1_Proporcion4 As Decimal, ByVal Original_Pvp1_Proporcion5 As Decimal, ByVal Original_Pvp1_Proporcion6 As Decimal, ByVal Original_Pvp1_Proporcion7 As Decimal, ByVal Original_Pvp1_Proporcion8 As Decimal, ByVal Original_Pvp1_Proporcion9 As Decimal, ByVal Original_Pvp2_Proporcion2 As Decimal, ByVal Original_Pvp2_Proporcion3 As Decimal, ByVal Original_Pvp2_Proporcion4 As Decimal, ByVal Original_Pvp2_Proporcion5 As Decimal, ByVal Original_Pvp2_Proporcion6 As Decimal, ByVal Original_Pvp2_Proporcion7 As Decimal, ByVal Original_Pvp2_Proporcion8 As Decimal, ByVal Original_Pvp2_Proporcion9 As Decimal, ByVal Original_Pvp3_Proporcion2 As Decimal, ByVal Original_Pvp3_Proporcion3 As Decimal, ByVal Original_Pvp3_Proporcion4 As Decimal, ByVal Original_Pvp3_Proporcion5 As Decimal, ByVal Original_Pvp3_Proporcion6 As Decimal, ByVal Original_Pvp3_Proporcion7 As Decimal, ByVal Original_Pvp3_Proporcion8 As Decimal, ByVal Original_Pvp3_Proporcion9 As Decimal, ByVal Original_Pvp4_Proporcion2 As Decimal, ByVal Original_Pvp4_Proporcion3 As Decimal, ByVal Original_Pvp4_Proporcion4 As Decimal, ByVal Original_Pvp4_Proporcion5 As Decimal, ByVal Original_Pvp4_Proporcion6 As Decimal, ByVal Original_Pvp4_Proporcion7 As Decimal, ByVal Original_Pvp4_Proporcion8 As Decimal, ByVal Original_Pvp4_Proporcion9 As Decimal, ByVal Original_Pvp5_Proporcion2 As Decimal, ByVal Original_Pvp5_Proporcion3 As Decimal, ByVal Original_Pvp5_Proporcion4 As Decimal, ByVal Original_Pvp5_Proporcion5 As Decimal, ByVal Original_Pvp5_Proporcion6 As Decimal, ByVal Original_Pvp5_Proporcion7 As Decimal, ByVal Original_Pvp5_Proporcion8 As Decimal, ByVal Original_Pvp5_Proporcion9 As Decimal, ByVal Original_Precio_Base_Combinado1 As Decimal, ByVal Original_Precio_Base_Combinado2 As Decimal, ByVal Original_Precio_Base_Combinado3 As Decimal, ByVal Original_Precio_Base_Combinado4 As Decimal, ByVal Original_Precio_Base_Combinado5 As Decimal, ByVal Original_Precio_Aux_Combinado1 As Decimal, ByVal Original_Precio_Aux_Combinado2 As Decimal, ByVal Original_Precio_Aux_Combinado3 As Decimal, ByVal Original_Precio_Aux_Combinado4 As Decimal, ByVal Original_Precio_Aux_Combinado5 As Decimal, ByVal Original_Precio_Rebajas1 As Decimal, ByVal Original_Precio_Rebajas2 As Decimal, ByVal Original_Precio_Rebajas3 As Decimal, ByVal Original_Dto_Rebajas1 As Decimal, ByVal Original_Dto_Rebajas2 As Decimal, ByVal Original_Dto_Rebajas3 As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Dto3 As Decimal, ByVal Original_Dto4 As Decimal, ByVal Original_Dto5 As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Perfil,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Articulo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Pvp1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Pvp2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Pvp3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Pvp4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Pvp5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Pvp1_Proporcion2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Pvp1_Proporcion3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Pvp1_Proporcion4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Pvp1_Proporcion5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Pvp1_Proporcion6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Pvp1_Proporcion7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Pvp1_Proporcion8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Pvp1_Proporcion9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Pvp2_Proporcion2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Pvp2_Proporcion3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Pvp2_Proporcion4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Pvp2_Proporcion5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Pvp2_Proporcion6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Pvp2_Proporcion7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Pvp2_Proporcion8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Pvp2_Proporcion9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Pvp3_Proporcion2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Pvp3_Proporcion3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Pvp3_Proporcion4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Pvp3_Proporcion5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Pvp3_Proporcion6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Pvp3_Proporcion7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Pvp3_Proporcion8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Pvp3_Proporcion9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Pvp4_Proporcion2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Pvp4_Proporcion3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Pvp4_Proporcion4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Pvp4_Proporcion5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Pvp4_Proporcion6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Pvp4_Proporcion7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Pvp4_Proporcion8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Pvp4_Proporcion9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Pvp5_Proporcion2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Pvp5_Proporcion3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Pvp5_Proporcion4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Pvp5_Proporcion5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Pvp5_Proporcion6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Pvp5_Proporcion7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Pvp5_Proporcion8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Pvp5_Proporcion9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Precio_Base_Combinado1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Precio_Base_Combinado2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Precio_Base_Combinado3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Precio_Base_Combinado4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Precio_Base_Combinado5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Precio_Aux_Combinado1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Precio_Aux_Combinado2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Precio_Aux_Combinado3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Precio_Aux_Combinado4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Precio_Aux_Combinado5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Precio_Rebajas1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Precio_Rebajas2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Precio_Rebajas3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Dto_Rebajas1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Dto_Rebajas2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Dto_Rebajas3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Dto3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Dto4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Dto5,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Perfil As Decimal, ByVal Tipo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Pvp1 As Decimal, ByVal Pvp2 As Decimal, ByVal Pvp3 As Decimal, ByVal Pvp4 As Decimal, ByVal Pvp5 As Decimal, ByVal Pvp1_Proporcion2 As Decimal, ByVal Pvp1_Proporcion3 As Decimal, ByVal Pvp1_Proporcion4 As Decimal, ByVal Pvp1_Proporcion5 As Decimal, ByVal Pvp1_Proporcion6 As Decimal, ByVal Pvp1_Proporcion7 As Decimal, ByVal Pvp1_Proporcion8 As Decimal, ByVal Pvp1_Proporcion9 As Decimal, ByVal Pvp2_Proporcion2 As Decimal, ByVal Pvp2_Proporcion3 As Decimal, ByVal Pvp2_Proporcion4 As Decimal, ByVal Pvp2_Proporcion5 As Decimal, ByVal Pvp2_Proporcion6 As Decimal, ByVal Pvp2_Proporcion7 As Decimal, ByVal Pvp2_Proporcion8 As Decimal, ByVal Pvp2_Proporcion9 As Decimal, ByVal Pvp3_Proporcion2 As Decimal, ByVal Pvp3_Proporcion3 As Decimal, ByVal Pvp3_Proporcion4 As Decimal, ByVal Pvp3_Proporcion5 As Decimal, ByVal Pvp3_Proporcion6 As Decimal, ByVal Pvp3_Proporcion7 As Decimal, ByVal Pvp3_Proporcion8 As Decimal, ByVal Pvp3_Proporcion9 As Decimal, ByVal Pvp4_Proporcion2 As Decimal, ByVal Pvp4_Proporcion3 As Decimal, ByVal Pvp4_Proporcion4 As Decimal, ByVal Pvp4_Proporcion5 As Decimal, ByVal Pvp4_Proporcion6 As Decimal, ByVal Pvp4_Proporcion7 As Decimal, ByVal Pvp4_Proporcion8 As Decimal, ByVal Pvp4_Proporcion9 As Decimal, ByVal Pvp5_Proporcion2 As Decimal, ByVal Pvp5_Proporcion3 As Decimal, ByVal Pvp5_Proporcion4 As Decimal, ByVal Pvp5_Proporcion5 As Decimal, ByVal Pvp5_Proporcion6 As Decimal, ByVal Pvp5_Proporcion7 As Decimal, ByVal Pvp5_Proporcion8 As Decimal, ByVal Pvp5_Proporcion9 As Decimal, ByVal Precio_Base_Combinado1 As Decimal, ByVal Precio_Base_Combinado2 As Decimal, ByVal Precio_Base_Combinado3 As Decimal, ByVal Precio_Base_Combinado4 As Decimal, ByVal Precio_Base_Combinado5 As Decimal, ByVal Precio_Aux_Combinado1 As Decimal, ByVal Precio_Aux_Combinado2 As Decimal, ByVal Precio_Aux_Combinado3 As Decimal, ByVal Precio_Aux_Combinado4 As Decimal, ByVal Precio_Aux_Combinado5 As Decimal, ByVal Precio_Rebajas1 As Decimal, ByVal Precio_Rebajas2 As Decimal, ByVal Precio_Rebajas3 As Decimal, ByVal Dto_Rebajas1 As Decimal, ByVal Dto_Rebajas2 As Decimal, ByVal Dto_Rebajas3 As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Dto3 As Decimal, ByVal Dto4 As Decimal, ByVal Dto5 As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Perfil,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Articulo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Pvp1,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Pvp2,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Pvp3,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Pvp4,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Pvp5,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Pvp1_Proporcion2,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Pvp1_Proporcion3,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Pvp1_Proporcion4,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Pvp1_Proporcion5,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Pvp1_Proporcion6,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Pvp1_Proporcion7,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Pvp1_Proporcion8,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Pvp1_Proporcion9,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Pvp2_Proporcion2,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Pvp2_Proporcion3,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Pvp2_Proporcion4,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Pvp2_Proporcion5,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Pvp2_Proporcion6,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Pvp2_Proporcion7,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Pvp2_Proporcion8,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Pvp2_Proporcion9,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Pvp3_Proporcion2,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Pvp3_Proporcion3,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Pvp3_Proporcion4,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Pvp3_Proporcion5,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Pvp3_Proporcion6,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Pvp3_Proporcion7,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Pvp3_Proporcion8,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Pvp3_Proporcion9,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Pvp4_Proporcion2,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Pvp4_Proporcion3,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Pvp4_Proporcion4,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Pvp4_Proporcion5,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Pvp4_Proporcion6,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Pvp4_Proporcion7,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Pvp4_Proporcion8,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Pvp4_Proporcion9,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Pvp5_Proporcion2,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Pvp5_Proporcion3,Decimal)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Pvp5_Proporcion4,Decimal)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Pvp5_Proporcion5,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Pvp5_Proporcion6,Decimal)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Pvp5_Proporcion7,Decimal)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Pvp5_Proporcion8,Decimal)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Pvp5_Proporcion9,Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Precio_Base_Combinado1,Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Precio_Base_Combinado2,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Precio_Base_Combinado3,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Precio_Base_Combinado4,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Precio_Base_Combinado5,Decimal)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Precio_Aux_Combinado1,Decimal)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Precio_Aux_Combinado2,Decimal)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Precio_Aux_Combinado3,Decimal)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Precio_Aux_Combinado4,Decimal)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Precio_Aux_Combinado5,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Precio_Rebajas1,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Precio_Rebajas2,Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Precio_Rebajas3,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Dto_Rebajas1,Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Dto_Rebajas2,Decimal)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Dto_Rebajas3,Decimal)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Dto1,Decimal)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Dto2,Decimal)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Dto3,Decimal)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Dto4,Decimal)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Dto5,Decimal)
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
        
    End Class
    
End Namespace
