Option Strict Off
Option Explicit On

Namespace DsColoresTpvTableAdapters
    
    Partial Public Class ColoresTpvTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Bordes3D, Color_Fondo_Formulario, Color_Fondo_" & _
                "ContenedorDepart, Color_Fondo_ContenedorPLUs, Color_Fondo_Maxipantalla, Color_Fon" & _
                "do_Botonera, Color_Calculadora_Fondo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_Calculadora_PantallaFondo, Color_Calculadora_PantallaTexto, Color_Subtot" & _
                "al_Fondo, Color_Subtotal_Texto, Color_Opciones_Fondo, Color_Opciones_Texto, Color" & _
                "_LabelsInfo_Panel, Color_LabelsInfo_Fondo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_LabelsInfo_Texto, Color_Comanda_Panel, Color_ComandaInfo_Fondo, Color_Comanda" & _
                "Info_Texto, Color_ComandaSubopcion_Fondo, Color_ComandaSubopcion_Texto, Tamanyo_Le" & _
                "tra_Comanda, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_GridComanda_TextoRow, Color_GridCom" & _
                "anda_FondoRow, Color_GridComanda_FondoRowAlternate, Color_GridComanda_FondoRowSel" & _
                "ected, Color_GridComanda_TextoRowSelected, Color_GridComanda_TextoNivel, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_GridComanda_FondoNivel, Color_GridComanda_TextoHeader, Color_GridCo" & _
                "manda_FondoHeader1, Color_GridComanda_FondoHeader2, Color_Comentarios_Panel, Colo" & _
                "r_Comentarios_Titulo_Fondo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_Comentarios_" & _
                "Titulo_Texto, Color_Comentarios_ContenedorGrupos, Color_Comentarios_ContenedorCom" & _
                "ent, Color_GridComent_TextoRow, Color_GridComent_FondoRow, Color_GridComent_Fondo" & _
                "RowAlternate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_GridComent_FondoRowSelected, Color" & _
                "_GridComent_TextoRowSelected, Color_GridComent_TextoHeader, Color_GridComent_Fond" & _
                "oHeader1, Color_GridComent_FondoHeader2, Color_Suplementos_Panel, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_Suplementos_Titulo_Fondo, Color_Suplementos_Titulo_Texto, Color_" & _
                "Suplementos_Subtotal_Fondo, Color_Suplementos_Subtotal_Texto, Color_Suplementos_C" & _
                "ontenedorGrupos, Color_Suplementos_ContenedorSuplem, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_GridSuple_TextoRow, Color_GridSuple_FondoRow, Color_GridSuple_FondoRowAlter" & _
                "nate, Color_GridSuple_FondoRowSelected, Color_GridSuple_TextoRowSelected, Color_G" & _
                "ridSuple_TextoHeader, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "Color_GridSuple_FondoHead" & _
                "er1, Color_GridSuple_FondoHeader2, ComandaApariencia_TipoLayout, ComandaAparienci" & _
                "a_MostrarCabecera, ComandaApariencia_TamanyoFuenteDescripcion, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "ComandaApariencia_TamanyoFuente, ComandaLayoutSerializado, Color_BordeTe" & _
                "cla_ArticulosDepartamentos, Color_BordeTecla_Comentarios, Color_BordeTecla_Suplemen" & _
                "tos, PorcentajeRadio_ArticulosDepartamentos, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         " & _
                "PorcentajeRadio_Comentarios, PorcentajeRadio_Suplementos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            ColoresTp" & _
                "v"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsColoresTpv.ColoresTpvDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsColoresTpv.ColoresTpvDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsColoresTpv.ColoresTpvDataTable = New DsColoresTpv.ColoresTpvDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsColoresTpv.ColoresTpvDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsColoresTpv) As Integer
            Return Me.Adapter.Update(dataSet, "ColoresTpv")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Bordes3D As Boolean, ByVal Original_Color_Fondo_Formulario As Integer, ByVal Original_Color_Fondo_ContenedorDepart As Integer, ByVal Original_Color_Fondo_ContenedorPLUs As Integer, ByVal Original_Color_Fondo_Maxipantalla As Integer, ByVal Original_Color_Fondo_Botonera As Integer, ByVal Original_Color_Calculadora_Fondo As Integer, ByVal Original_Color_Calculadora_PantallaFondo As Integer, ByVal Original_Color_Calculadora_PantallaTexto As Integer, ByVal Original_Color_Subtotal_Fondo As Integer, ByVal Original_Color_Subtotal_Texto As Integer, ByVal Original_Color_Opciones_Fondo As Integer, ByVal Original_Color_Opciones_Texto As Integer, ByVal Original_Color_LabelsInfo_Panel As Integer, ByVal Original_Color_LabelsInfo_Fondo As Integer, ByVal Original_Color_LabelsInfo_Texto As Integer, ByVal Original_Color_Comanda_Panel As Integer, ByVal Original_Color_ComandaInfo_Fondo As Integer, ByVal Original_Color_ComandaInfo_Texto As Integer, ByVal Original_Color_ComandaSubopcion_Fondo As Integer, ByVal Original_Color_ComandaSubopcion_Texto As Integer, ByVal Original_Tamanyo_Letra_Comanda As Decimal, ByVal Original_Color_GridComanda_TextoRow As Integer, ByVal Original_Color_GridComanda_FondoRow As Integer, ByVal Original_Color_GridComanda_FondoRowAlternate As Integer, ByVal Original_Color_GridComanda_FondoRowSelected As Integer, ByVal Original_Color_GridComanda_TextoRowSelected As Integer, ByVal Original_Color_GridComanda_TextoNivel As Integer, ByVal Original_Color_GridComanda_FondoNivel As Integer, ByVal Original_Color_GridComanda_TextoHeader As Integer, ByVal Original_Color_GridComanda_FondoHeader1 As Integer, ByVal Original_Color_GridComanda_FondoHeader2 As Integer, ByVal Original_Color_Comentarios_Panel As Integer, ByVal Original_Color_Comentarios_Titulo_Fondo As Integer, ByVal Original_Color_Comentarios_Titulo_Texto As Integer, ByVal Original_Color_Comentarios_ContenedorGrupos As Integer, ByVal Original_Color_Comentarios_ContenedorComent As Integer, ByVal Original_Color_GridComent_TextoRow As Integer, ByVal Original_Color_GridComent_FondoRow As Integer, ByVal Original_Color_GridComent_FondoRowAlternate As Integer, ByVal Original_Color_GridComent_FondoRowSelected As Integer, ByVal Original_Color_GridComent_TextoRowSelected As Integer, ByVal Original_Color_GridComent_TextoHeader As Integer, ByVal Original_Color_GridComent_FondoHeader1 As Integer, ByVal Original_Color_GridComent_FondoHeader2 As Integer, ByVal Original_Color_Suplementos_Panel As Integer, ByVal Original_Color_Suplementos_Titulo_Fondo As Integer, ByVal Original_Color_Suplementos_Titulo_Texto As Integer, ByVal Original_Color_Suplementos_Subtotal_Fondo As Integer, ByVal Original_Color_Suplementos_Subtotal_Texto As Integer, ByVal Original_Color_Suplementos_ContenedorGrupos As Integer, ByVal Original_Color_Suplementos_ContenedorSuplem As Integer, ByVal Original_Color_GridSuple_TextoRow As Integer, ByVal Original_Color_GridSuple_FondoRow As Integer, ByVal Original_Color_GridSuple_FondoRowAlternate As Integer, ByVal Original_Color_GridSuple_FondoRowSelected As Integer, ByVal Original_Color_GridSuple_TextoRowSelected As Integer, ByVal Original_Color_GridSuple_TextoHeader As Integer, ByVal Original_Color_GridSuple_FondoHeader1 As Integer, ByVal Original_Color_GridSuple_FondoHeader2 As Integer, ByVal Original_ComandaApariencia_TipoLayout As Integer, ByVal Original_ComandaApariencia_MostrarCabecera As Boolean, ByVal Original_ComandaApariencia_TamanyoFuenteDescripcion As Decimal, ByVal Original_ComandaApariencia_TamanyoFuente As Decimal, ByVal Original_Color_BordeTecla_ArticulosDepartamentos As Integer, ByVal Original_Color_BordeTecla_Comentarios As Integer, ByVal Original_Color_BordeTecla_Suplementos As Integer, ByVal Original_PorcentajeRadio_ArticulosDepartamentos As Integer, ByVal Original_PorcentajeRadio_Comentarios As Integer, ByVal Original_PorcentajeRadio_Suplementos As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Bordes3D,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Color_Fondo_Formulario,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Color_Fondo_ContenedorDepart,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Color_Fondo_ContenedorPLUs,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Color_Fondo_Maxipantalla,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Color_Fondo_Botonera,Integer)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Color_Calculadora_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Color_Calculadora_PantallaFondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Color_Calculadora_PantallaTexto,Integer)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Color_Subtotal_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Color_Subtotal_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Color_Opciones_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Color_Opciones_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Color_LabelsInfo_Panel,Integer)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Color_LabelsInfo_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Color_LabelsInfo_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Color_Comanda_Panel,Integer)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Color_ComandaInfo_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Color_ComandaInfo_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Color_ComandaSubopcion_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Color_ComandaSubopcion_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Tamanyo_Letra_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Color_GridComanda_TextoRow,Integer)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Color_GridComanda_FondoRow,Integer)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Color_GridComanda_FondoRowAlternate,Integer)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Color_GridComanda_FondoRowSelected,Integer)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Color_GridComanda_TextoRowSelected,Integer)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Color_GridComanda_TextoNivel,Integer)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Color_GridComanda_FondoNivel,Integer)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Color_GridComanda_TextoHeader,Integer)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Color_GridComanda_FondoHeader1,Integer)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Color_GridComanda_FondoHeader2,Integer)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Color_Comentarios_Panel,Integer)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Color_Comentarios_Titulo_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Color_Comentarios_Titulo_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Color_Comentarios_ContenedorGrupos,Integer)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Color_Comentarios_ContenedorComent,Integer)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Color_GridComent_TextoRow,Integer)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Color_GridComent_FondoRow,Integer)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Color_GridComent_FondoRowAlternate,Integer)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Color_GridComent_FondoRowSelected,Integer)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Color_GridComent_TextoRowSelected,Integer)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Color_GridComent_TextoHeader,Integer)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Color_GridComent_FondoHeader1,Integer)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Color_GridComent_FondoHeader2,Integer)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Color_Suplementos_Panel,Integer)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Color_Suplementos_Titulo_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Color_Suplementos_Titulo_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Color_Suplementos_Subtotal_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Color_Suplementos_Subtotal_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Color_Suplementos_ContenedorGrupos,Integer)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Color_Suplementos_ContenedorSuplem,Integer)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Color_GridSuple_TextoRow,Integer)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Color_GridSuple_FondoRow,Integer)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Color_GridSuple_FondoRowAlternate,Integer)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Color_GridSuple_FondoRowSelected,Integer)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Color_GridSuple_TextoRowSelected,Integer)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Color_GridSuple_TextoHeader,Integer)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Color_GridSuple_FondoHeader1,Integer)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Color_GridSuple_FondoHeader2,Integer)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_ComandaApariencia_TipoLayout,Integer)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_ComandaApariencia_MostrarCabecera,Boolean)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_ComandaApariencia_TamanyoFuenteDescripcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_ComandaApariencia_TamanyoFuente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Color_BordeTecla_ArticulosDepartamentos,Integer)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Color_BordeTecla_Comentarios,Integer)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Color_BordeTecla_Suplementos,Integer)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_PorcentajeRadio_ArticulosDepartamentos,Integer)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_PorcentajeRadio_Comentarios,Integer)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_PorcentajeRadio_Suplementos,Integer)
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
        
    End Class
    
End Namespace
