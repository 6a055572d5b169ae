Namespace DsColoresTpvTableAdapters
    
    Partial Public Class ColoresTpvTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ColoresTpv"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Bordes3D", "Bordes3D")
            tableMapping.ColumnMappings.Add("Color_Fondo_Formulario", "Color_Fondo_Formulario")
            tableMapping.ColumnMappings.Add("Color_Fondo_ContenedorDepart", "Color_Fondo_ContenedorDepart")
            tableMapping.ColumnMappings.Add("Color_Fondo_ContenedorPLUs", "Color_Fondo_ContenedorPLUs")
            tableMapping.ColumnMappings.Add("Color_Fondo_Maxipantalla", "Color_Fondo_Maxipantalla")
            tableMapping.ColumnMappings.Add("Color_Fondo_Botonera", "Color_Fondo_Botonera")
            tableMapping.ColumnMappings.Add("Color_Calculadora_Fondo", "Color_Calculadora_Fondo")
            tableMapping.ColumnMappings.Add("Color_Calculadora_PantallaFondo", "Color_Calculadora_PantallaFondo")
            tableMapping.ColumnMappings.Add("Color_Calculadora_PantallaTexto", "Color_Calculadora_PantallaTexto")
            tableMapping.ColumnMappings.Add("Color_Subtotal_Fondo", "Color_Subtotal_Fondo")
            tableMapping.ColumnMappings.Add("Color_Subtotal_Texto", "Color_Subtotal_Texto")
            tableMapping.ColumnMappings.Add("Color_Opciones_Fondo", "Color_Opciones_Fondo")
            tableMapping.ColumnMappings.Add("Color_Opciones_Texto", "Color_Opciones_Texto")
            tableMapping.ColumnMappings.Add("Color_LabelsInfo_Panel", "Color_LabelsInfo_Panel")
            tableMapping.ColumnMappings.Add("Color_LabelsInfo_Fondo", "Color_LabelsInfo_Fondo")
            tableMapping.ColumnMappings.Add("Color_LabelsInfo_Texto", "Color_LabelsInfo_Texto")
            tableMapping.ColumnMappings.Add("Color_Comanda_Panel", "Color_Comanda_Panel")
            tableMapping.ColumnMappings.Add("Color_ComandaInfo_Fondo", "Color_ComandaInfo_Fondo")
            tableMapping.ColumnMappings.Add("Color_ComandaInfo_Texto", "Color_ComandaInfo_Texto")
            tableMapping.ColumnMappings.Add("Color_ComandaSubopcion_Fondo", "Color_ComandaSubopcion_Fondo")
            tableMapping.ColumnMappings.Add("Color_ComandaSubopcion_Texto", "Color_ComandaSubopcion_Texto")
            tableMapping.ColumnMappings.Add("Tamanyo_Letra_Comanda", "Tamanyo_Letra_Comanda")
            tableMapping.ColumnMappings.Add("Color_GridComanda_TextoRow", "Color_GridComanda_TextoRow")
            tableMapping.ColumnMappings.Add("Color_GridComanda_FondoRow", "Color_GridComanda_FondoRow")
            tableMapping.ColumnMappings.Add("Color_GridComanda_FondoRowAlternate", "Color_GridComanda_FondoRowAlternate")
            tableMapping.ColumnMappings.Add("Color_GridComanda_FondoRowSelected", "Color_GridComanda_FondoRowSelected")
            tableMapping.ColumnMappings.Add("Color_GridComanda_TextoRowSelected", "Color_GridComanda_TextoRowSelected")
            tableMapping.ColumnMappings.Add("Color_GridComanda_TextoNivel", "Color_GridComanda_TextoNivel")
            tableMapping.ColumnMappings.Add("Color_GridComanda_FondoNivel", "Color_GridComanda_FondoNivel")
            tableMapping.ColumnMappings.Add("Color_GridComanda_TextoHeader", "Color_GridComanda_TextoHeader")
            tableMapping.ColumnMappings.Add("Color_GridComanda_FondoHeader1", "Color_GridComanda_FondoHeader1")
            tableMapping.ColumnMappings.Add("Color_GridComanda_FondoHeader2", "Color_GridComanda_FondoHeader2")
            tableMapping.ColumnMappings.Add("Color_Comentarios_Panel", "Color_Comentarios_Panel")
            tableMapping.ColumnMappings.Add("Color_Comentarios_Titulo_Fondo", "Color_Comentarios_Titulo_Fondo")
            tableMapping.ColumnMappings.Add("Color_Comentarios_Titulo_Texto", "Color_Comentarios_Titulo_Texto")
            tableMapping.ColumnMappings.Add("Color_Comentarios_ContenedorGrupos", "Color_Comentarios_ContenedorGrupos")
            tableMapping.ColumnMappings.Add("Color_Comentarios_ContenedorComent", "Color_Comentarios_ContenedorComent")
            tableMapping.ColumnMappings.Add("Color_GridComent_TextoRow", "Color_GridComent_TextoRow")
            tableMapping.ColumnMappings.Add("Color_GridComent_FondoRow", "Color_GridComent_FondoRow")
            tableMapping.ColumnMappings.Add("Color_GridComent_FondoRowAlternate", "Color_GridComent_FondoRowAlternate")
            tableMapping.ColumnMappings.Add("Color_GridComent_FondoRowSelected", "Color_GridComent_FondoRowSelected")
            tableMapping.ColumnMappings.Add("Color_GridComent_TextoRowSelected", "Color_GridComent_TextoRowSelected")
            tableMapping.ColumnMappings.Add("Color_GridComent_TextoHeader", "Color_GridComent_TextoHeader")
            tableMapping.ColumnMappings.Add("Color_GridComent_FondoHeader1", "Color_GridComent_FondoHeader1")
            tableMapping.ColumnMappings.Add("Color_GridComent_FondoHeader2", "Color_GridComent_FondoHeader2")
            tableMapping.ColumnMappings.Add("Color_Suplementos_Panel", "Color_Suplementos_Panel")
            tableMapping.ColumnMappings.Add("Color_Suplementos_Titulo_Fondo", "Color_Suplementos_Titulo_Fondo")
            tableMapping.ColumnMappings.Add("Color_Suplementos_Titulo_Texto", "Color_Suplementos_Titulo_Texto")
            tableMapping.ColumnMappings.Add("Color_Suplementos_Subtotal_Fondo", "Color_Suplementos_Subtotal_Fondo")
            tableMapping.ColumnMappings.Add("Color_Suplementos_Subtotal_Texto", "Color_Suplementos_Subtotal_Texto")
            tableMapping.ColumnMappings.Add("Color_Suplementos_ContenedorGrupos", "Color_Suplementos_ContenedorGrupos")
            tableMapping.ColumnMappings.Add("Color_Suplementos_ContenedorSuplem", "Color_Suplementos_ContenedorSuplem")
            tableMapping.ColumnMappings.Add("Color_GridSuple_TextoRow", "Color_GridSuple_TextoRow")
            tableMapping.ColumnMappings.Add("Color_GridSuple_FondoRow", "Color_GridSuple_FondoRow")
            tableMapping.ColumnMappings.Add("Color_GridSuple_FondoRowAlternate", "Color_GridSuple_FondoRowAlternate")
            tableMapping.ColumnMappings.Add("Color_GridSuple_FondoRowSelected", "Color_GridSuple_FondoRowSelected")
            tableMapping.ColumnMappings.Add("Color_GridSuple_TextoRowSelected", "Color_GridSuple_TextoRowSelected")
            tableMapping.ColumnMappings.Add("Color_GridSuple_TextoHeader", "Color_GridSuple_TextoHeader")
            tableMapping.ColumnMappings.Add("Color_GridSuple_FondoHeader1", "Color_GridSuple_FondoHeader1")
            tableMapping.ColumnMappings.Add("Color_GridSuple_FondoHeader2", "Color_GridSuple_FondoHeader2")
            tableMapping.ColumnMappings.Add("ComandaApariencia_TipoLayout", "ComandaApariencia_TipoLayout")
            tableMapping.ColumnMappings.Add("ComandaApariencia_MostrarCabecera", "ComandaApariencia_MostrarCabecera")
            tableMapping.ColumnMappings.Add("ComandaApariencia_TamanyoFuenteDescripcion", "ComandaApariencia_TamanyoFuenteDescripcion")
            tableMapping.ColumnMappings.Add("ComandaApariencia_TamanyoFuente", "ComandaApariencia_TamanyoFuente")
            tableMapping.ColumnMappings.Add("ComandaLayoutSerializado", "ComandaLayoutSerializado")
            tableMapping.ColumnMappings.Add("Color_BordeTecla_ArticulosDepartamentos", "Color_BordeTecla_ArticulosDepartamentos")
            tableMapping.ColumnMappings.Add("Color_BordeTecla_Comentarios", "Color_BordeTecla_Comentarios")
            tableMapping.ColumnMappings.Add("Color_BordeTecla_Suplementos", "Color_BordeTecla_Suplementos")
            tableMapping.ColumnMappings.Add("PorcentajeRadio_ArticulosDepartamentos", "PorcentajeRadio_ArticulosDepartamentos")
            tableMapping.ColumnMappings.Add("PorcentajeRadio_Comentarios", "PorcentajeRadio_Comentarios")
            tableMapping.ColumnMappings.Add("PorcentajeRadio_Suplementos", "PorcentajeRadio_Suplementos")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ColoresTpv] WHERE (([Codigo] = @Original_Codigo) " & _
                "AND ([Descripcion] = @Original_Descripcion) " & _
                "AND ([Bordes3D] = @Original_Bordes3D) " & _
                "AND ([Color_Fondo_Formulario] = @Original_Color_Fondo_Formulario) " & _
                "AND ([Color_Fondo_ContenedorDepart] = @Original_Color_Fondo_ContenedorDepart) " & _
                "AND ([Color_Fondo_ContenedorPLUs] = @Original_Color_Fondo_ContenedorPLUs) " & _
                "AND ([Color_Fondo_Maxipantalla] = @Original_Color_Fondo_Maxipantalla) " & _
                "AND ([Color_Fondo_Botonera] = @Original_Color_Fondo_Botonera) " & _
                "AND ([Color_Calculadora_Fondo] = @Original_Color_Calculadora_Fondo) " & _
                "AND ([Color_Calculadora_PantallaFondo] = @Original_Color_Calculadora_PantallaFondo) " & _
                "AND ([Color_Calculadora_PantallaTexto] = @Original_Color_Calculadora_PantallaTexto) " & _
                "AND ([Color_Subtotal_Fondo] = @Original_Color_Subtotal_Fondo) " & _
                "AND ([Color_Subtotal_Texto] = @Original_Color_Subtotal_Texto) " & _
                "AND ([Color_Opciones_Fondo] = @Original_Color_Opciones_Fondo) " & _
                "AND ([Color_Opciones_Texto] = @Original_Color_Opciones_Texto) " & _
                "AND ([Color_LabelsInfo_Panel] = @Original_Color_LabelsInfo_Panel) " & _
                "AND ([Color_LabelsInfo_Fondo] = @Original_Color_LabelsInfo_Fondo) " & _
                "AND ([Color_LabelsInfo_Texto] = @Original_Color_LabelsInfo_Texto) " & _
                "AND ([Color_Comanda_Panel] = @Original_Color_Comanda_Panel) " & _
                "AND ([Color_ComandaInfo_Fondo] = @Original_Color_ComandaInfo_Fondo) " & _
                "AND ([Color_ComandaInfo_Texto] = @Original_Color_ComandaInfo_Texto) " & _
                "AND ([Color_ComandaSubopcion_Fondo] = @Original_Color_ComandaSubopcion_Fondo) " & _
                "AND ([Color_ComandaSubopcion_Texto] = @Original_Color_ComandaSubopcion_Texto) " & _
                "AND ([Tamanyo_Letra_Comanda] = @Original_Tamanyo_Letra_Comanda) " & _
                "AND ([Color_GridComanda_TextoRow] = @Original_Color_GridComanda_TextoRow) " & _
                "AND ([Color_GridComanda_FondoRow] = @Original_Color_GridComanda_FondoRow) " & _
                "AND ([Color_GridComanda_FondoRowAlternate] = @Original_Color_GridComanda_FondoRowAlternate) " & _
                "AND ([Color_GridComanda_FondoRowSelected] = @Original_Color_GridComanda_FondoRowSelected) " & _
                "AND ([Color_GridComanda_TextoRowSelected] = @Original_Color_GridComanda_TextoRowSelected) " & _
                "AND ([Color_GridComanda_TextoNivel] = @Original_Color_GridComanda_TextoNivel) " & _
                "AND ([Color_GridComanda_FondoNivel] = @Original_Color_GridComanda_FondoNivel) " & _
                "AND ([Color_GridComanda_TextoHeader] = @Original_Color_GridComanda_TextoHeader) " & _
                "AND ([Color_GridComanda_FondoHeader1] = @Original_Color_GridComanda_FondoHeader1) " & _
                "AND ([Color_GridComanda_FondoHeader2] = @Original_Color_GridComanda_FondoHeader2) " & _
                "AND ([Color_Comentarios_Panel] = @Original_Color_Comentarios_Panel) " & _
                "AND ([Color_Comentarios_Titulo_Fondo] = @Original_Color_Comentarios_Titulo_Fondo) " & _
                "AND ([Color_Comentarios_Titulo_Texto] = @Original_Color_Comentarios_Titulo_Texto) " & _
                "AND ([Color_Comentarios_ContenedorGrupos] = @Original_Color_Comentarios_ContenedorGrupos) " & _
                "AND ([Color_Comentarios_ContenedorComent] = @Original_Color_Comentarios_ContenedorComent) " & _
                "AND ([Color_GridComent_TextoRow] = @Original_Color_GridComent_TextoRow) " & _
                "AND ([Color_GridComent_FondoRow] = @Original_Color_GridComent_FondoRow) " & _
                "AND ([Color_GridComent_FondoRowAlternate] = @Original_Color_GridComent_FondoRowAlternate) " & _
                "AND ([Color_GridComent_FondoRowSelected] = @Original_Color_GridComent_FondoRowSelected) " & _
                "AND ([Color_GridComent_TextoRowSelected] = @Original_Color_GridComent_TextoRowSelected) " & _
                "AND ([Color_GridComent_TextoHeader] = @Original_Color_GridComent_TextoHeader) " & _
                "AND ([Color_GridComent_FondoHeader1] = @Original_Color_GridComent_FondoHeader1) " & _
                "AND ([Color_GridComent_FondoHeader2] = @Original_Color_GridComent_FondoHeader2) " & _
                "AND ([Color_Suplementos_Panel] = @Original_Color_Suplementos_Panel) " & _
                "AND ([Color_Suplementos_Titulo_Fondo] = @Original_Color_Suplementos_Titulo_Fondo) " & _
                "AND ([Color_Suplementos_Titulo_Texto] = @Original_Color_Suplementos_Titulo_Texto) " & _
                "AND ([Color_Suplementos_Subtotal_Fondo] = @Original_Color_Suplementos_Subtotal_Fondo) " & _
                "AND ([Color_Suplementos_Subtotal_Texto] = @Original_Color_Suplementos_Subtotal_Texto) " & _
                "AND ([Color_Suplementos_ContenedorGrupos] = @Original_Color_Suplementos_ContenedorGrupos) " & _
                "AND ([Color_Suplementos_ContenedorSuplem] = @Original_Color_Suplementos_ContenedorSuplem) " & _
                "AND ([Color_GridSuple_TextoRow] = @Original_Color_GridSuple_TextoRow) " & _
                "AND ([Color_GridSuple_FondoRow] = @Original_Color_GridSuple_FondoRow) " & _
                "AND ([Color_GridSuple_FondoRowAlternate] = @Original_Color_GridSuple_FondoRowAlternate) " & _
                "AND ([Color_GridSuple_FondoRowSelected] = @Original_Color_GridSuple_FondoRowSelected) " & _
                "AND ([Color_GridSuple_TextoRowSelected] = @Original_Color_GridSuple_TextoRowSelected) " & _
                "AND ([Color_GridSuple_TextoHeader] = @Original_Color_GridSuple_TextoHeader) " & _
                "AND ([Color_GridSuple_FondoHeader1] = @Original_Color_GridSuple_FondoHeader1) " & _
                "AND ([Color_GridSuple_FondoHeader2] = @Original_Color_GridSuple_FondoHeader2) " & _
                "AND ([ComandaApariencia_TipoLayout] = @Original_ComandaApariencia_TipoLayout) " & _
                "AND ([ComandaApariencia_MostrarCabecera] = @Original_ComandaApariencia_MostrarCabecera) " & _
                "AND ([ComandaApariencia_TamanyoFuenteDescripcion] = @Original_ComandaApariencia_TamanyoFuenteDescripcion) " & _
                "AND ([ComandaApariencia_TamanyoFuente] = @Original_ComandaApariencia_TamanyoFuente) " & _
                "AND ([Color_BordeTecla_ArticulosDepartamentos] = @Original_Color_BordeTecla_ArticulosDepartamentos) " & _
                "AND ([Color_BordeTecla_Comentarios] = @Original_Color_BordeTecla_Comentarios) " & _
                "AND ([Color_BordeTecla_Suplementos] = @Original_Color_BordeTecla_Suplementos) " & _
                "AND ([PorcentajeRadio_ArticulosDepartamentos] = @Original_PorcentajeRadio_ArticulosDepartamentos) " & _
                "AND ([PorcentajeRadio_Comentarios] = @Original_PorcentajeRadio_Comentarios) " & _
                "AND ([PorcentajeRadio_Suplementos] = @Original_PorcentajeRadio_Suplementos))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bordes3D", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bordes3D", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Formulario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Formulario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_ContenedorDepart", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_ContenedorDepart", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_ContenedorPLUs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_ContenedorPLUs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Maxipantalla", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Maxipantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Botonera", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Botonera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Calculadora_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Calculadora_PantallaFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_PantallaFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Calculadora_PantallaTexto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_PantallaTexto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Subtotal_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Subtotal_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Subtotal_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Subtotal_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Opciones_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Opciones_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Opciones_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Opciones_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LabelsInfo_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Panel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LabelsInfo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LabelsInfo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comanda_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comanda_Panel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_ComandaInfo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaInfo_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_ComandaInfo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaInfo_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_ComandaSubopcion_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaSubopcion_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_ComandaSubopcion_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaSubopcion_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tamanyo_Letra_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "Tamanyo_Letra_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRowAlternate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_TextoNivel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoNivel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoNivel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoNivel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoHeader", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoHeader1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoHeader2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Panel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_Titulo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Titulo_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_Titulo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Titulo_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_ContenedorGrupos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_ContenedorGrupos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_ContenedorComent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_ContenedorComent", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRowAlternate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoHeader", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoHeader1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoHeader2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Panel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Titulo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Titulo_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Titulo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Titulo_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Subtotal_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Subtotal_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Subtotal_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Subtotal_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_ContenedorGrupos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_ContenedorGrupos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_ContenedorSuplem", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_ContenedorSuplem", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRowAlternate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoHeader", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoHeader1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoHeader2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComandaApariencia_TipoLayout", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaApariencia_TipoLayout", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComandaApariencia_MostrarCabecera", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaApariencia_MostrarCabecera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComandaApariencia_TamanyoFuenteDescripcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "ComandaApariencia_TamanyoFuenteDescripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComandaApariencia_TamanyoFuente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "ComandaApariencia_TamanyoFuente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_BordeTecla_ArticulosDepartamentos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_ArticulosDepartamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_BordeTecla_Comentarios", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_Comentarios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_BordeTecla_Suplementos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PorcentajeRadio_ArticulosDepartamentos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_ArticulosDepartamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PorcentajeRadio_Comentarios", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_Comentarios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PorcentajeRadio_Suplementos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ColoresTpv] ([Codigo], [Descripcion], [Bordes3D], [Color_Fondo_Formulario], " & _
                "[Color_Fondo_ContenedorDepart], [Color_Fondo_ContenedorPLUs], [Color_Fondo_Maxipantalla], " & _
                "[Color_Fondo_Botonera], [Color_Calculadora_Fondo], [Color_Calculadora_PantallaFondo], " & _
                "[Color_Calculadora_PantallaTexto], [Color_Subtotal_Fondo], [Color_Subtotal_Texto], " & _
                "[Color_Opciones_Fondo], [Color_Opciones_Texto], [Color_LabelsInfo_Panel], [Color_LabelsInfo_Fondo], " & _
                "[Color_LabelsInfo_Texto], [Color_Comanda_Panel], [Color_ComandaInfo_Fondo], [Color_ComandaInfo_Texto], " & _
                "[Color_ComandaSubopcion_Fondo], [Color_ComandaSubopcion_Texto], [Tamanyo_Letra_Comanda], " & _
                "[Color_GridComanda_TextoRow], [Color_GridComanda_FondoRow], [Color_GridComanda_FondoRowAlternate], " & _
                "[Color_GridComanda_FondoRowSelected], [Color_GridComanda_TextoRowSelected], [Color_GridComanda_TextoNivel], " & _
                "[Color_GridComanda_FondoNivel], [Color_GridComanda_TextoHeader], [Color_GridComanda_FondoHeader1], " & _
                "[Color_GridComanda_FondoHeader2], [Color_Comentarios_Panel], [Color_Comentarios_Titulo_Fondo], " & _
                "[Color_Comentarios_Titulo_Texto], [Color_Comentarios_ContenedorGrupos], [Color_Comentarios_ContenedorComent], " & _
                "[Color_GridComent_TextoRow], [Color_GridComent_FondoRow], [Color_GridComent_FondoRowAlternate], " & _
                "[Color_GridComent_FondoRowSelected], [Color_GridComent_TextoRowSelected], [Color_GridComent_TextoHeader], " & _
                "[Color_GridComent_FondoHeader1], [Color_GridComent_FondoHeader2], [Color_Suplementos_Panel], " & _
                "[Color_Suplementos_Titulo_Fondo], [Color_Suplementos_Titulo_Texto], [Color_Suplementos_Subtotal_Fondo], " & _
                "[Color_Suplementos_Subtotal_Texto], [Color_Suplementos_ContenedorGrupos], [Color_Suplementos_ContenedorSuplem], " & _
                "[Color_GridSuple_TextoRow], [Color_GridSuple_FondoRow], [Color_GridSuple_FondoRowAlternate], " & _
                "[Color_GridSuple_FondoRowSelected], [Color_GridSuple_TextoRowSelected], [Color_GridSuple_TextoHeader], " & _
                "[Color_GridSuple_FondoHeader1], [Color_GridSuple_FondoHeader2], [ComandaApariencia_TipoLayout], " & _
                "[ComandaApariencia_MostrarCabecera], [ComandaApariencia_TamanyoFuenteDescripcion], [ComandaApariencia_TamanyoFuente], " & _
                "[ComandaLayoutSerializado], [Color_BordeTecla_ArticulosDepartamentos], [Color_BordeTecla_Comentarios], " & _
                "[Color_BordeTecla_Suplementos], [PorcentajeRadio_ArticulosDepartamentos], [PorcentajeRadio_Comentarios], " & _
                "[PorcentajeRadio_Suplementos]) VALUES (@Codigo, @Descripcion, @Bordes3D, @Color_Fondo_Formulario, " & _
                "@Color_Fondo_ContenedorDepart, @Color_Fondo_ContenedorPLUs, @Color_Fondo_Maxipantalla, " & _
                "@Color_Fondo_Botonera, @Color_Calculadora_Fondo, @Color_Calculadora_PantallaFondo, " & _
                "@Color_Calculadora_PantallaTexto, @Color_Subtotal_Fondo, @Color_Subtotal_Texto, " & _
                "@Color_Opciones_Fondo, @Color_Opciones_Texto, @Color_LabelsInfo_Panel, @Color_LabelsInfo_Fondo, " & _
                "@Color_LabelsInfo_Texto, @Color_Comanda_Panel, @Color_ComandaInfo_Fondo, @Color_ComandaInfo_Texto, " & _
                "@Color_ComandaSubopcion_Fondo, @Color_ComandaSubopcion_Texto, @Tamanyo_Letra_Comanda, " & _
                "@Color_GridComanda_TextoRow, @Color_GridComanda_FondoRow, @Color_GridComanda_FondoRowAlternate, " & _
                "@Color_GridComanda_FondoRowSelected, @Color_GridComanda_TextoRowSelected, @Color_GridComanda_TextoNivel, " & _
                "@Color_GridComanda_FondoNivel, @Color_GridComanda_TextoHeader, @Color_GridComanda_FondoHeader1, " & _
                "@Color_GridComanda_FondoHeader2, @Color_Comentarios_Panel, @Color_Comentarios_Titulo_Fondo, " & _
                "@Color_Comentarios_Titulo_Texto, @Color_Comentarios_ContenedorGrupos, @Color_Comentarios_ContenedorComent, " & _
                "@Color_GridComent_TextoRow, @Color_GridComent_FondoRow, @Color_GridComent_FondoRowAlternate, " & _
                "@Color_GridComent_FondoRowSelected, @Color_GridComent_TextoRowSelected, @Color_GridComent_TextoHeader, " & _
                "@Color_GridComent_FondoHeader1, @Color_GridComent_FondoHeader2, @Color_Suplementos_Panel, " & _
                "@Color_Suplementos_Titulo_Fondo, @Color_Suplementos_Titulo_Texto, @Color_Suplementos_Subtotal_Fondo, " & _
                "@Color_Suplementos_Subtotal_Texto, @Color_Suplementos_ContenedorGrupos, @Color_Suplementos_ContenedorSuplem, " & _
                "@Color_GridSuple_TextoRow, @Color_GridSuple_FondoRow, @Color_GridSuple_FondoRowAlternate, " & _
                "@Color_GridSuple_FondoRowSelected, @Color_GridSuple_TextoRowSelected, @Color_GridSuple_TextoHeader, " & _
                "@Color_GridSuple_FondoHeader1, @Color_GridSuple_FondoHeader2, @ComandaApariencia_TipoLayout, " & _
                "@ComandaApariencia_MostrarCabecera, @ComandaApariencia_TamanyoFuenteDescripcion, @ComandaApariencia_TamanyoFuente, " & _
                "@ComandaLayoutSerializado, @Color_BordeTecla_ArticulosDepartamentos, @Color_BordeTecla_Comentarios, " & _
                "@Color_BordeTecla_Suplementos, @PorcentajeRadio_ArticulosDepartamentos, @PorcentajeRadio_Comentarios, " & _
                "@PorcentajeRadio_Suplementos);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Bordes3D, " & _
                "Color_Fondo_Formulario, Color_Fondo_ContenedorDepart, Color_Fondo_ContenedorPLUs, Color_Fondo_Maxipantalla, " & _
                "Color_Fondo_Botonera, Color_Calculadora_Fondo, Color_Calculadora_PantallaFondo, Color_Calculadora_PantallaTexto, " & _
                "Color_Subtotal_Fondo, Color_Subtotal_Texto, Color_Opciones_Fondo, Color_Opciones_Texto, Color_LabelsInfo_Panel, " & _
                "Color_LabelsInfo_Fondo, Color_LabelsInfo_Texto, Color_Comanda_Panel, Color_ComandaInfo_Fondo, Color_ComandaInfo_Texto, " & _
                "Color_ComandaSubopcion_Fondo, Color_ComandaSubopcion_Texto, Tamanyo_Letra_Comanda, Color_GridComanda_TextoRow, " & _
                "Color_GridComanda_FondoRow, Color_GridComanda_FondoRowAlternate, Color_GridComanda_FondoRowSelected, " & _
                "Color_GridComanda_TextoRowSelected, Color_GridComanda_TextoNivel, Color_GridComanda_FondoNivel, " & _
                "Color_GridComanda_TextoHeader, Color_GridComanda_FondoHeader1, Color_GridComanda_FondoHeader2, " & _
                "Color_Comentarios_Panel, Color_Comentarios_Titulo_Fondo, Color_Comentarios_Titulo_Texto, " & _
                "Color_Comentarios_ContenedorGrupos, Color_Comentarios_ContenedorComent, Color_GridComent_TextoRow, " & _
                "Color_GridComent_FondoRow, Color_GridComent_FondoRowAlternate, Color_GridComent_FondoRowSelected, " & _
                "Color_GridComent_TextoRowSelected, Color_GridComent_TextoHeader, Color_GridComent_FondoHeader1, " & _
                "Color_GridComent_FondoHeader2, Color_Suplementos_Panel, Color_Suplementos_Titulo_Fondo, " & _
                "Color_Suplementos_Titulo_Texto, Color_Suplementos_Subtotal_Fondo, Color_Suplementos_Subtotal_Texto, " & _
                "Color_Suplementos_ContenedorGrupos, Color_Suplementos_ContenedorSuplem, Color_GridSuple_TextoRow, " & _
                "Color_GridSuple_FondoRow, Color_GridSuple_FondoRowAlternate, Color_GridSuple_FondoRowSelected, " & _
                "Color_GridSuple_TextoRowSelected, Color_GridSuple_TextoHeader, Color_GridSuple_FondoHeader1, " & _
                "Color_GridSuple_FondoHeader2, ComandaApariencia_TipoLayout, ComandaApariencia_MostrarCabecera, " & _
                "ComandaApariencia_TamanyoFuenteDescripcion, ComandaApariencia_TamanyoFuente, ComandaLayoutSerializado, " & _
                "Color_BordeTecla_ArticulosDepartamentos, Color_BordeTecla_Comentarios, Color_BordeTecla_Suplementos, " & _
                "PorcentajeRadio_ArticulosDepartamentos, PorcentajeRadio_Comentarios, PorcentajeRadio_Suplementos " & _
                "FROM ColoresTpv WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bordes3D", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bordes3D", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Formulario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Formulario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_ContenedorDepart", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_ContenedorDepart", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_ContenedorPLUs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_ContenedorPLUs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Maxipantalla", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Maxipantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Botonera", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Botonera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Calculadora_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Calculadora_PantallaFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_PantallaFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Calculadora_PantallaTexto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_PantallaTexto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Subtotal_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Subtotal_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Subtotal_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Subtotal_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Opciones_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Opciones_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Opciones_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Opciones_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LabelsInfo_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Panel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LabelsInfo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LabelsInfo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comanda_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comanda_Panel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_ComandaInfo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaInfo_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_ComandaInfo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaInfo_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_ComandaSubopcion_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaSubopcion_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_ComandaSubopcion_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaSubopcion_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tamanyo_Letra_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "Tamanyo_Letra_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRowAlternate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_TextoNivel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoNivel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoNivel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoNivel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoHeader", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoHeader1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoHeader2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Panel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_Titulo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Titulo_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_Titulo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Titulo_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_ContenedorGrupos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_ContenedorGrupos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_ContenedorComent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_ContenedorComent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRowAlternate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoHeader", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoHeader1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoHeader2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Panel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Titulo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Titulo_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Titulo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Titulo_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Subtotal_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Subtotal_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Subtotal_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Subtotal_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_ContenedorGrupos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_ContenedorGrupos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_ContenedorSuplem", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_ContenedorSuplem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRowAlternate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoHeader", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoHeader1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoHeader2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaApariencia_TipoLayout", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaApariencia_TipoLayout", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaApariencia_MostrarCabecera", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaApariencia_MostrarCabecera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaApariencia_TamanyoFuenteDescripcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "ComandaApariencia_TamanyoFuenteDescripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaApariencia_TamanyoFuente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "ComandaApariencia_TamanyoFuente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaLayoutSerializado", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaLayoutSerializado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_BordeTecla_ArticulosDepartamentos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_ArticulosDepartamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_BordeTecla_Comentarios", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_Comentarios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_BordeTecla_Suplementos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorcentajeRadio_ArticulosDepartamentos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_ArticulosDepartamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorcentajeRadio_Comentarios", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_Comentarios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorcentajeRadio_Suplementos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ColoresTpv] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [Bordes3D] = @Bordes3D, " & _
                "[Color_Fondo_Formulario] = @Color_Fondo_Formulario, " & _
                "[Color_Fondo_ContenedorDepart] = @Color_Fondo_ContenedorDepart, " & _
                "[Color_Fondo_ContenedorPLUs] = @Color_Fondo_ContenedorPLUs, " & _
                "[Color_Fondo_Maxipantalla] = @Color_Fondo_Maxipantalla, " & _
                "[Color_Fondo_Botonera] = @Color_Fondo_Botonera, " & _
                "[Color_Calculadora_Fondo] = @Color_Calculadora_Fondo, " & _
                "[Color_Calculadora_PantallaFondo] = @Color_Calculadora_PantallaFondo, " & _
                "[Color_Calculadora_PantallaTexto] = @Color_Calculadora_PantallaTexto, " & _
                "[Color_Subtotal_Fondo] = @Color_Subtotal_Fondo, " & _
                "[Color_Subtotal_Texto] = @Color_Subtotal_Texto, " & _
                "[Color_Opciones_Fondo] = @Color_Opciones_Fondo, " & _
                "[Color_Opciones_Texto] = @Color_Opciones_Texto, " & _
                "[Color_LabelsInfo_Panel] = @Color_LabelsInfo_Panel, " & _
                "[Color_LabelsInfo_Fondo] = @Color_LabelsInfo_Fondo, " & _
                "[Color_LabelsInfo_Texto] = @Color_LabelsInfo_Texto, " & _
                "[Color_Comanda_Panel] = @Color_Comanda_Panel, " & _
                "[Color_ComandaInfo_Fondo] = @Color_ComandaInfo_Fondo, " & _
                "[Color_ComandaInfo_Texto] = @Color_ComandaInfo_Texto, " & _
                "[Color_ComandaSubopcion_Fondo] = @Color_ComandaSubopcion_Fondo, " & _
                "[Color_ComandaSubopcion_Texto] = @Color_ComandaSubopcion_Texto, " & _
                "[Tamanyo_Letra_Comanda] = @Tamanyo_Letra_Comanda, " & _
                "[Color_GridComanda_TextoRow] = @Color_GridComanda_TextoRow, " & _
                "[Color_GridComanda_FondoRow] = @Color_GridComanda_FondoRow, " & _
                "[Color_GridComanda_FondoRowAlternate] = @Color_GridComanda_FondoRowAlternate, " & _
                "[Color_GridComanda_FondoRowSelected] = @Color_GridComanda_FondoRowSelected, " & _
                "[Color_GridComanda_TextoRowSelected] = @Color_GridComanda_TextoRowSelected, " & _
                "[Color_GridComanda_TextoNivel] = @Color_GridComanda_TextoNivel, " & _
                "[Color_GridComanda_FondoNivel] = @Color_GridComanda_FondoNivel, " & _
                "[Color_GridComanda_TextoHeader] = @Color_GridComanda_TextoHeader, " & _
                "[Color_GridComanda_FondoHeader1] = @Color_GridComanda_FondoHeader1, " & _
                "[Color_GridComanda_FondoHeader2] = @Color_GridComanda_FondoHeader2, " & _
                "[Color_Comentarios_Panel] = @Color_Comentarios_Panel, " & _
                "[Color_Comentarios_Titulo_Fondo] = @Color_Comentarios_Titulo_Fondo, " & _
                "[Color_Comentarios_Titulo_Texto] = @Color_Comentarios_Titulo_Texto, " & _
                "[Color_Comentarios_ContenedorGrupos] = @Color_Comentarios_ContenedorGrupos, " & _
                "[Color_Comentarios_ContenedorComent] = @Color_Comentarios_ContenedorComent, " & _
                "[Color_GridComent_TextoRow] = @Color_GridComent_TextoRow, " & _
                "[Color_GridComent_FondoRow] = @Color_GridComent_FondoRow, " & _
                "[Color_GridComent_FondoRowAlternate] = @Color_GridComent_FondoRowAlternate, " & _
                "[Color_GridComent_FondoRowSelected] = @Color_GridComent_FondoRowSelected, " & _
                "[Color_GridComent_TextoRowSelected] = @Color_GridComent_TextoRowSelected, " & _
                "[Color_GridComent_TextoHeader] = @Color_GridComent_TextoHeader, " & _
                "[Color_GridComent_FondoHeader1] = @Color_GridComent_FondoHeader1, " & _
                "[Color_GridComent_FondoHeader2] = @Color_GridComent_FondoHeader2, " & _
                "[Color_Suplementos_Panel] = @Color_Suplementos_Panel, " & _
                "[Color_Suplementos_Titulo_Fondo] = @Color_Suplementos_Titulo_Fondo, " & _
                "[Color_Suplementos_Titulo_Texto] = @Color_Suplementos_Titulo_Texto, " & _
                "[Color_Suplementos_Subtotal_Fondo] = @Color_Suplementos_Subtotal_Fondo, " & _
                "[Color_Suplementos_Subtotal_Texto] = @Color_Suplementos_Subtotal_Texto, " & _
                "[Color_Suplementos_ContenedorGrupos] = @Color_Suplementos_ContenedorGrupos, " & _
                "[Color_Suplementos_ContenedorSuplem] = @Color_Suplementos_ContenedorSuplem, " & _
                "[Color_GridSuple_TextoRow] = @Color_GridSuple_TextoRow, " & _
                "[Color_GridSuple_FondoRow] = @Color_GridSuple_FondoRow, " & _
                "[Color_GridSuple_FondoRowAlternate] = @Color_GridSuple_FondoRowAlternate, " & _
                "[Color_GridSuple_FondoRowSelected] = @Color_GridSuple_FondoRowSelected, " & _
                "[Color_GridSuple_TextoRowSelected] = @Color_GridSuple_TextoRowSelected, " & _
                "[Color_GridSuple_TextoHeader] = @Color_GridSuple_TextoHeader, " & _
                "[Color_GridSuple_FondoHeader1] = @Color_GridSuple_FondoHeader1, " & _
                "[Color_GridSuple_FondoHeader2] = @Color_GridSuple_FondoHeader2, " & _
                "[ComandaApariencia_TipoLayout] = @ComandaApariencia_TipoLayout, " & _
                "[ComandaApariencia_MostrarCabecera] = @ComandaApariencia_MostrarCabecera, " & _
                "[ComandaApariencia_TamanyoFuenteDescripcion] = @ComandaApariencia_TamanyoFuenteDescripcion, " & _
                "[ComandaApariencia_TamanyoFuente] = @ComandaApariencia_TamanyoFuente, " & _
                "[ComandaLayoutSerializado] = @ComandaLayoutSerializado, " & _
                "[Color_BordeTecla_ArticulosDepartamentos] = @Color_BordeTecla_ArticulosDepartamentos, " & _
                "[Color_BordeTecla_Comentarios] = @Color_BordeTecla_Comentarios, " & _
                "[Color_BordeTecla_Suplementos] = @Color_BordeTecla_Suplementos, " & _
                "[PorcentajeRadio_ArticulosDepartamentos] = @PorcentajeRadio_ArticulosDepartamentos, " & _
                "[PorcentajeRadio_Comentarios] = @PorcentajeRadio_Comentarios, " & _
                "[PorcentajeRadio_Suplementos] = @PorcentajeRadio_Suplementos " & _
                "WHERE (([Codigo] = @Original_Codigo) " & _
                "AND ([Descripcion] = @Original_Descripcion) " & _
                "AND ([Bordes3D] = @Original_Bordes3D) " & _
                "AND ([Color_Fondo_Formulario] = @Original_Color_Fondo_Formulario) " & _
                "AND ([Color_Fondo_ContenedorDepart] = @Original_Color_Fondo_ContenedorDepart) " & _
                "AND ([Color_Fondo_ContenedorPLUs] = @Original_Color_Fondo_ContenedorPLUs) " & _
                "AND ([Color_Fondo_Maxipantalla] = @Original_Color_Fondo_Maxipantalla) " & _
                "AND ([Color_Fondo_Botonera] = @Original_Color_Fondo_Botonera) " & _
                "AND ([Color_Calculadora_Fondo] = @Original_Color_Calculadora_Fondo) " & _
                "AND ([Color_Calculadora_PantallaFondo] = @Original_Color_Calculadora_PantallaFondo) " & _
                "AND ([Color_Calculadora_PantallaTexto] = @Original_Color_Calculadora_PantallaTexto) " & _
                "AND ([Color_Subtotal_Fondo] = @Original_Color_Subtotal_Fondo) " & _
                "AND ([Color_Subtotal_Texto] = @Original_Color_Subtotal_Texto) " & _
                "AND ([Color_Opciones_Fondo] = @Original_Color_Opciones_Fondo) " & _
                "AND ([Color_Opciones_Texto] = @Original_Color_Opciones_Texto) " & _
                "AND ([Color_LabelsInfo_Panel] = @Original_Color_LabelsInfo_Panel) " & _
                "AND ([Color_LabelsInfo_Fondo] = @Original_Color_LabelsInfo_Fondo) " & _
                "AND ([Color_LabelsInfo_Texto] = @Original_Color_LabelsInfo_Texto) " & _
                "AND ([Color_Comanda_Panel] = @Original_Color_Comanda_Panel) " & _
                "AND ([Color_ComandaInfo_Fondo] = @Original_Color_ComandaInfo_Fondo) " & _
                "AND ([Color_ComandaInfo_Texto] = @Original_Color_ComandaInfo_Texto) " & _
                "AND ([Color_ComandaSubopcion_Fondo] = @Original_Color_ComandaSubopcion_Fondo) " & _
                "AND ([Color_ComandaSubopcion_Texto] = @Original_Color_ComandaSubopcion_Texto) " & _
                "AND ([Tamanyo_Letra_Comanda] = @Original_Tamanyo_Letra_Comanda) " & _
                "AND ([Color_GridComanda_TextoRow] = @Original_Color_GridComanda_TextoRow) " & _
                "AND ([Color_GridComanda_FondoRow] = @Original_Color_GridComanda_FondoRow) " & _
                "AND ([Color_GridComanda_FondoRowAlternate] = @Original_Color_GridComanda_FondoRowAlternate) " & _
                "AND ([Color_GridComanda_FondoRowSelected] = @Original_Color_GridComanda_FondoRowSelected) " & _
                "AND ([Color_GridComanda_TextoRowSelected] = @Original_Color_GridComanda_TextoRowSelected) " & _
                "AND ([Color_GridComanda_TextoNivel] = @Original_Color_GridComanda_TextoNivel) " & _
                "AND ([Color_GridComanda_FondoNivel] = @Original_Color_GridComanda_FondoNivel) " & _
                "AND ([Color_GridComanda_TextoHeader] = @Original_Color_GridComanda_TextoHeader) " & _
                "AND ([Color_GridComanda_FondoHeader1] = @Original_Color_GridComanda_FondoHeader1) " & _
                "AND ([Color_GridComanda_FondoHeader2] = @Original_Color_GridComanda_FondoHeader2) " & _
                "AND ([Color_Comentarios_Panel] = @Original_Color_Comentarios_Panel) " & _
                "AND ([Color_Comentarios_Titulo_Fondo] = @Original_Color_Comentarios_Titulo_Fondo) " & _
                "AND ([Color_Comentarios_Titulo_Texto] = @Original_Color_Comentarios_Titulo_Texto) " & _
                "AND ([Color_Comentarios_ContenedorGrupos] = @Original_Color_Comentarios_ContenedorGrupos) " & _
                "AND ([Color_Comentarios_ContenedorComent] = @Original_Color_Comentarios_ContenedorComent) " & _
                "AND ([Color_GridComent_TextoRow] = @Original_Color_GridComent_TextoRow) " & _
                "AND ([Color_GridComent_FondoRow] = @Original_Color_GridComent_FondoRow) " & _
                "AND ([Color_GridComent_FondoRowAlternate] = @Original_Color_GridComent_FondoRowAlternate) " & _
                "AND ([Color_GridComent_FondoRowSelected] = @Original_Color_GridComent_FondoRowSelected) " & _
                "AND ([Color_GridComent_TextoRowSelected] = @Original_Color_GridComent_TextoRowSelected) " & _
                "AND ([Color_GridComent_TextoHeader] = @Original_Color_GridComent_TextoHeader) " & _
                "AND ([Color_GridComent_FondoHeader1] = @Original_Color_GridComent_FondoHeader1) " & _
                "AND ([Color_GridComent_FondoHeader2] = @Original_Color_GridComent_FondoHeader2) " & _
                "AND ([Color_Suplementos_Panel] = @Original_Color_Suplementos_Panel) " & _
                "AND ([Color_Suplementos_Titulo_Fondo] = @Original_Color_Suplementos_Titulo_Fondo) " & _
                "AND ([Color_Suplementos_Titulo_Texto] = @Original_Color_Suplementos_Titulo_Texto) " & _
                "AND ([Color_Suplementos_Subtotal_Fondo] = @Original_Color_Suplementos_Subtotal_Fondo) " & _
                "AND ([Color_Suplementos_Subtotal_Texto] = @Original_Color_Suplementos_Subtotal_Texto) " & _
                "AND ([Color_Suplementos_ContenedorGrupos] = @Original_Color_Suplementos_ContenedorGrupos) " & _
                "AND ([Color_Suplementos_ContenedorSuplem] = @Original_Color_Suplementos_ContenedorSuplem) " & _
                "AND ([Color_GridSuple_TextoRow] = @Original_Color_GridSuple_TextoRow) " & _
                "AND ([Color_GridSuple_FondoRow] = @Original_Color_GridSuple_FondoRow) " & _
                "AND ([Color_GridSuple_FondoRowAlternate] = @Original_Color_GridSuple_FondoRowAlternate) " & _
                "AND ([Color_GridSuple_FondoRowSelected] = @Original_Color_GridSuple_FondoRowSelected) " & _
                "AND ([Color_GridSuple_TextoRowSelected] = @Original_Color_GridSuple_TextoRowSelected) " & _
                "AND ([Color_GridSuple_TextoHeader] = @Original_Color_GridSuple_TextoHeader) " & _
                "AND ([Color_GridSuple_FondoHeader1] = @Original_Color_GridSuple_FondoHeader1) " & _
                "AND ([Color_GridSuple_FondoHeader2] = @Original_Color_GridSuple_FondoHeader2) " & _
                "AND ([ComandaApariencia_TipoLayout] = @Original_ComandaApariencia_TipoLayout) " & _
                "AND ([ComandaApariencia_MostrarCabecera] = @Original_ComandaApariencia_MostrarCabecera) " & _
                "AND ([ComandaApariencia_TamanyoFuenteDescripcion] = @Original_ComandaApariencia_TamanyoFuenteDescripcion) " & _
                "AND ([ComandaApariencia_TamanyoFuente] = @Original_ComandaApariencia_TamanyoFuente) " & _
                "AND ([Color_BordeTecla_ArticulosDepartamentos] = @Original_Color_BordeTecla_ArticulosDepartamentos) " & _
                "AND ([Color_BordeTecla_Comentarios] = @Original_Color_BordeTecla_Comentarios) " & _
                "AND ([Color_BordeTecla_Suplementos] = @Original_Color_BordeTecla_Suplementos) " & _
                "AND ([PorcentajeRadio_ArticulosDepartamentos] = @Original_PorcentajeRadio_ArticulosDepartamentos) " & _
                "AND ([PorcentajeRadio_Comentarios] = @Original_PorcentajeRadio_Comentarios) " & _
                "AND ([PorcentajeRadio_Suplementos] = @Original_PorcentajeRadio_Suplementos));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Bordes3D, " & _
                "Color_Fondo_Formulario, Color_Fondo_ContenedorDepart, Color_Fondo_ContenedorPLUs, Color_Fondo_Maxipantalla, " & _
                "Color_Fondo_Botonera, Color_Calculadora_Fondo, Color_Calculadora_PantallaFondo, Color_Calculadora_PantallaTexto, " & _
                "Color_Subtotal_Fondo, Color_Subtotal_Texto, Color_Opciones_Fondo, Color_Opciones_Texto, Color_LabelsInfo_Panel, " & _
                "Color_LabelsInfo_Fondo, Color_LabelsInfo_Texto, Color_Comanda_Panel, Color_ComandaInfo_Fondo, Color_ComandaInfo_Texto, " & _
                "Color_ComandaSubopcion_Fondo, Color_ComandaSubopcion_Texto, Tamanyo_Letra_Comanda, Color_GridComanda_TextoRow, " & _
                "Color_GridComanda_FondoRow, Color_GridComanda_FondoRowAlternate, Color_GridComanda_FondoRowSelected, " & _
                "Color_GridComanda_TextoRowSelected, Color_GridComanda_TextoNivel, Color_GridComanda_FondoNivel, " & _
                "Color_GridComanda_TextoHeader, Color_GridComanda_FondoHeader1, Color_GridComanda_FondoHeader2, " & _
                "Color_Comentarios_Panel, Color_Comentarios_Titulo_Fondo, Color_Comentarios_Titulo_Texto, " & _
                "Color_Comentarios_ContenedorGrupos, Color_Comentarios_ContenedorComent, Color_GridComent_TextoRow, " & _
                "Color_GridComent_FondoRow, Color_GridComent_FondoRowAlternate, Color_GridComent_FondoRowSelected, " & _
                "Color_GridComent_TextoRowSelected, Color_GridComent_TextoHeader, Color_GridComent_FondoHeader1, " & _
                "Color_GridComent_FondoHeader2, Color_Suplementos_Panel, Color_Suplementos_Titulo_Fondo, " & _
                "Color_Suplementos_Titulo_Texto, Color_Suplementos_Subtotal_Fondo, Color_Suplementos_Subtotal_Texto, " & _
                "Color_Suplementos_ContenedorGrupos, Color_Suplementos_ContenedorSuplem, Color_GridSuple_TextoRow, " & _
                "Color_GridSuple_FondoRow, Color_GridSuple_FondoRowAlternate, Color_GridSuple_FondoRowSelected, " & _
                "Color_GridSuple_TextoRowSelected, Color_GridSuple_TextoHeader, Color_GridSuple_FondoHeader1, " & _
                "Color_GridSuple_FondoHeader2, ComandaApariencia_TipoLayout, ComandaApariencia_MostrarCabecera, " & _
                "ComandaApariencia_TamanyoFuenteDescripcion, ComandaApariencia_TamanyoFuente, ComandaLayoutSerializado, " & _
                "Color_BordeTecla_ArticulosDepartamentos, Color_BordeTecla_Comentarios, Color_BordeTecla_Suplementos, " & _
                "PorcentajeRadio_ArticulosDepartamentos, PorcentajeRadio_Comentarios, PorcentajeRadio_Suplementos " & _
                "FROM ColoresTpv WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bordes3D", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bordes3D", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Formulario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Formulario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_ContenedorDepart", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_ContenedorDepart", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_ContenedorPLUs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_ContenedorPLUs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Maxipantalla", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Maxipantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Botonera", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Botonera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Calculadora_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Calculadora_PantallaFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_PantallaFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Calculadora_PantallaTexto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_PantallaTexto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Subtotal_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Subtotal_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Subtotal_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Subtotal_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Opciones_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Opciones_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Opciones_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Opciones_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LabelsInfo_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Panel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LabelsInfo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LabelsInfo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comanda_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comanda_Panel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_ComandaInfo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaInfo_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_ComandaInfo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaInfo_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_ComandaSubopcion_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaSubopcion_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_ComandaSubopcion_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaSubopcion_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tamanyo_Letra_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "Tamanyo_Letra_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRowAlternate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_TextoNivel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoNivel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoNivel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoNivel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoHeader", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoHeader1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComanda_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoHeader2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Panel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_Titulo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Titulo_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_Titulo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Titulo_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_ContenedorGrupos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_ContenedorGrupos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Comentarios_ContenedorComent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_ContenedorComent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRowAlternate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoHeader", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoHeader1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridComent_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoHeader2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Panel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Titulo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Titulo_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Titulo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Titulo_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Subtotal_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Subtotal_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_Subtotal_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Subtotal_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_ContenedorGrupos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_ContenedorGrupos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Suplementos_ContenedorSuplem", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_ContenedorSuplem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRowAlternate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoRowSelected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoHeader", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoHeader1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_GridSuple_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoHeader2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaApariencia_TipoLayout", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaApariencia_TipoLayout", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaApariencia_MostrarCabecera", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaApariencia_MostrarCabecera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaApariencia_TamanyoFuenteDescripcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "ComandaApariencia_TamanyoFuenteDescripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaApariencia_TamanyoFuente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "ComandaApariencia_TamanyoFuente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComandaLayoutSerializado", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaLayoutSerializado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_BordeTecla_ArticulosDepartamentos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_ArticulosDepartamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_BordeTecla_Comentarios", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_Comentarios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_BordeTecla_Suplementos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorcentajeRadio_ArticulosDepartamentos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_ArticulosDepartamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorcentajeRadio_Comentarios", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_Comentarios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PorcentajeRadio_Suplementos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bordes3D", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bordes3D", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Formulario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Formulario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_ContenedorDepart", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_ContenedorDepart", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_ContenedorPLUs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_ContenedorPLUs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Maxipantalla", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Maxipantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Botonera", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Botonera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Calculadora_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Calculadora_PantallaFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_PantallaFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Calculadora_PantallaTexto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Calculadora_PantallaTexto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Subtotal_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Subtotal_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Subtotal_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Subtotal_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Opciones_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Opciones_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Opciones_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Opciones_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LabelsInfo_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Panel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LabelsInfo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LabelsInfo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LabelsInfo_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comanda_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comanda_Panel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_ComandaInfo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaInfo_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_ComandaInfo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaInfo_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_ComandaSubopcion_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaSubopcion_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_ComandaSubopcion_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_ComandaSubopcion_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tamanyo_Letra_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "Tamanyo_Letra_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRowAlternate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_TextoNivel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoNivel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoNivel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoNivel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_TextoHeader", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoHeader1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComanda_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComanda_FondoHeader2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Panel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_Titulo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Titulo_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_Titulo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_Titulo_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_ContenedorGrupos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_ContenedorGrupos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Comentarios_ContenedorComent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Comentarios_ContenedorComent", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRowAlternate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_TextoHeader", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoHeader1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridComent_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridComent_FondoHeader2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Panel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Panel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Titulo_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Titulo_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Titulo_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Titulo_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Subtotal_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Subtotal_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_Subtotal_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_Subtotal_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_ContenedorGrupos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_ContenedorGrupos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Suplementos_ContenedorSuplem", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Suplementos_ContenedorSuplem", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_TextoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoRow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoRowAlternate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRowAlternate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_TextoRowSelected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoRowSelected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_TextoHeader", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_TextoHeader", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoHeader1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoHeader1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_GridSuple_FondoHeader2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_GridSuple_FondoHeader2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComandaApariencia_TipoLayout", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaApariencia_TipoLayout", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComandaApariencia_MostrarCabecera", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComandaApariencia_MostrarCabecera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComandaApariencia_TamanyoFuenteDescripcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "ComandaApariencia_TamanyoFuenteDescripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComandaApariencia_TamanyoFuente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "ComandaApariencia_TamanyoFuente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_BordeTecla_ArticulosDepartamentos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_ArticulosDepartamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_BordeTecla_Comentarios", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_Comentarios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_BordeTecla_Suplementos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_BordeTecla_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PorcentajeRadio_ArticulosDepartamentos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_ArticulosDepartamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PorcentajeRadio_Comentarios", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_Comentarios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PorcentajeRadio_Suplementos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PorcentajeRadio_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
