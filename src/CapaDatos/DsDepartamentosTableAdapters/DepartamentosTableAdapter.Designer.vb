Option Strict Off
Option Explicit On

Namespace DsDepartamentosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DepartamentosTableAdapter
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
            tableMapping.DataSetTable = "Departamentos"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Descripcion_Abreviada", "Descripcion_Abreviada")
            tableMapping.ColumnMappings.Add("Ruta_Grafico", "Ruta_Grafico")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin1", "Desc_Grafico_Lin1")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin2", "Desc_Grafico_Lin2")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin3", "Desc_Grafico_Lin3")
            tableMapping.ColumnMappings.Add("Nivel_Impresion", "Nivel_Impresion")
            tableMapping.ColumnMappings.Add("Tipo_Agrupacion_General", "Tipo_Agrupacion_General")
            tableMapping.ColumnMappings.Add("Color_Fondo", "Color_Fondo")
            tableMapping.ColumnMappings.Add("Color_Letra", "Color_Letra")
            tableMapping.ColumnMappings.Add("Con_SubDepartamentos", "Con_SubDepartamentos")
            tableMapping.ColumnMappings.Add("Ruta_Imagen_Carta", "Ruta_Imagen_Carta")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma1", "Descripcion_Idioma1")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma2", "Descripcion_Idioma2")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma3", "Descripcion_Idioma3")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma4", "Descripcion_Idioma4")
            tableMapping.ColumnMappings.Add("TipoCarta", "TipoCarta")
            tableMapping.ColumnMappings.Add("Tamanyo_PLUs", "Tamanyo_PLUs")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin1_Vending", "Desc_Grafico_Lin1_Vending")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin2_Vending", "Desc_Grafico_Lin2_Vending")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin3_Vending", "Desc_Grafico_Lin3_Vending")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Vending", "Ruta_Grafico_Vending")
            tableMapping.ColumnMappings.Add("Color_Fondo_Vending", "Color_Fondo_Vending")
            tableMapping.ColumnMappings.Add("Color_Letra1_Vending", "Color_Letra1_Vending")
            tableMapping.ColumnMappings.Add("Adaptar_Articulos_EnPantalla_Vending", "Adaptar_Articulos_EnPantalla_Vending")
            tableMapping.ColumnMappings.Add("Tamanyo_PLUS_Vending", "Tamanyo_PLUS_Vending")
            tableMapping.ColumnMappings.Add("Color_Fondo_Vending_Packs", "Color_Fondo_Vending_Packs")
            tableMapping.ColumnMappings.Add("Color_Letra1_Vending_Packs", "Color_Letra1_Vending_Packs")
            tableMapping.ColumnMappings.Add("KeyWords", "KeyWords")
            tableMapping.ColumnMappings.Add("RutaGrafico_SyleNex", "RutaGrafico_SyleNex")
            tableMapping.ColumnMappings.Add("Color_Borde_Vending", "Color_Borde_Vending")
            tableMapping.ColumnMappings.Add("Color_Borde_Vending_Packs", "Color_Borde_Vending_Packs")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Departamentos] WHERE (([Codigo] = @Original_Codigo) AND ([Descripci"& _ 
                "on] = @Original_Descripcion) AND ([Descripcion_Abreviada] = @Original_Descripcio"& _ 
                "n_Abreviada) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Desc_Grafico_Li"& _ 
                "n1] = @Original_Desc_Grafico_Lin1) AND ([Desc_Grafico_Lin2] = @Original_Desc_Gra"& _ 
                "fico_Lin2) AND ([Desc_Grafico_Lin3] = @Original_Desc_Grafico_Lin3) AND ([Nivel_I"& _ 
                "mpresion] = @Original_Nivel_Impresion) AND ([Tipo_Agrupacion_General] = @Origina"& _ 
                "l_Tipo_Agrupacion_General) AND ([Color_Fondo] = @Original_Color_Fondo) AND ([Col"& _ 
                "or_Letra] = @Original_Color_Letra) AND ([Con_SubDepartamentos] = @Original_Con_S"& _ 
                "ubDepartamentos) AND ([Descripcion_Idioma1] = @Original_Descripcion_Idioma1) AND"& _ 
                " ([Descripcion_Idioma2] = @Original_Descripcion_Idioma2) AND ([Descripcion_Idioma"& _ 
                "3] = @Original_Descripcion_Idioma3) AND ([Descripcion_Idioma4] = @Original_Descr"& _ 
                "ipcion_Idioma4) AND ([Ruta_Imagen_Carta] = @Original_Ruta_Imagen_Carta) AND ([Ti"& _ 
                "poCarta] = @Original_TipoCarta) AND ([Tamanyo_PLUs] = @Original_Tamanyo_PLUs) AN"& _ 
                "D ([Desc_Grafico_Lin1_Vending] = @Original_Desc_Grafico_Lin1_Vending) AND ([Desc"& _ 
                "_Grafico_Lin2_Vending] = @Original_Desc_Grafico_Lin2_Vending) AND ([Desc_Grafico"& _ 
                "_Lin3_Vending] = @Original_Desc_Grafico_Lin3_Vending) AND ([Ruta_Grafico_Vending"& _ 
                "] = @Original_Ruta_Grafico_Vending) AND ([Color_Fondo_Vending] = @Original_Color"& _ 
                "_Fondo_Vending) AND ([Color_Letra1_Vending] = @Original_Color_Letra1_Vending) AND"& _ 
                " ([Adaptar_Articulos_EnPantalla_Vending] = @Original_Adaptar_Articulos_EnPantall"& _ 
                "a_Vending) AND ([Tamanyo_PLUS_Vending] = @Original_Tamanyo_PLUS_Vending) AND ([C"& _ 
                "olor_Fondo_Vending_Packs] = @Original_Color_Fondo_Vending_Packs) AND ([Color_Let"& _ 
                "ra1_Vending_Packs] = @Original_Color_Letra1_Vending_Packs) AND ([KeyWords] = @Or"& _ 
                "iginal_KeyWords) AND ([RutaGrafico_SyleNex] = @Original_RutaGrafico_Custome"& _ 
                "rFood) AND ([Color_Borde_Vending] = @Original_Color_Borde_Vending) AND ([Color_B"& _ 
                "orde_Vending_Packs] = @Original_Color_Borde_Vending_Packs))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel_Impresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Agrupacion_General", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Agrupacion_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Con_SubDepartamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_SubDepartamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Imagen_Carta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Imagen_Carta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoCarta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoCarta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tamanyo_PLUs", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tamanyo_PLUs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra1_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Adaptar_Articulos_EnPantalla_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Adaptar_Articulos_EnPantalla_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tamanyo_PLUS_Vending", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tamanyo_PLUS_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra1_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyWords", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyWords", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaGrafico_SyleNex", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaGrafico_SyleNex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Departamentos] ([Codigo], [Descripcion], [Descripcion_Abreviada], [R"& _ 
                "uta_Grafico], [Desc_Grafico_Lin1], [Desc_Grafico_Lin2], [Desc_Grafico_Lin3], [Ni"& _ 
                "vel_Impresion], [Tipo_Agrupacion_General], [Color_Fondo], [Color_Letra], [Con_Su"& _ 
                "bDepartamentos], [Descripcion_Idioma1], [Descripcion_Idioma2], [Descripcion_Idio"& _ 
                "ma3], [Descripcion_Idioma4], [Ruta_Imagen_Carta], [TipoCarta], [Tamanyo_PLUs], ["& _ 
                "Desc_Grafico_Lin1_Vending], [Desc_Grafico_Lin2_Vending], [Desc_Grafico_Lin3_Vendi"& _ 
                "ng], [Ruta_Grafico_Vending], [Color_Fondo_Vending], [Color_Letra1_Vending], [Ada"& _ 
                "ptar_Articulos_EnPantalla_Vending], [Tamanyo_PLUS_Vending], [Color_Fondo_Vending"& _ 
                "_Packs], [Color_Letra1_Vending_Packs], [KeyWords], [RutaGrafico_SyleNex], ["& _ 
                "Color_Borde_Vending], [Color_Borde_Vending_Packs]) VALUES (@Codigo, @Descripcion"& _ 
                ", @Descripcion_Abreviada, @Ruta_Grafico, @Desc_Grafico_Lin1, @Desc_Grafico_Lin2,"& _ 
                " @Desc_Grafico_Lin3, @Nivel_Impresion, @Tipo_Agrupacion_General, @Color_Fondo, @"& _ 
                "Color_Letra, @Con_SubDepartamentos, @Descripcion_Idioma1, @Descripcion_Idioma2, "& _ 
                "@Descripcion_Idioma3, @Descripcion_Idioma4, @Ruta_Imagen_Carta, @TipoCarta, @Tam"& _ 
                "anyo_PLUs, @Desc_Grafico_Lin1_Vending, @Desc_Grafico_Lin2_Vending, @Desc_Grafico_"& _ 
                "Lin3_Vending, @Ruta_Grafico_Vending, @Color_Fondo_Vending, @Color_Letra1_Vending,"& _ 
                " @Adaptar_Articulos_EnPantalla_Vending, @Tamanyo_PLUS_Vending, @Color_Fondo_Vend"& _ 
                "ing_Packs, @Color_Letra1_Vending_Packs, @KeyWords, @RutaGrafico_SyleNex, @Co"& _ 
                "lor_Borde_Vending, @Color_Borde_Vending_Packs);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT C"& _ 
                "odigo, Descripcion, Descripcion_Abreviada, Ruta_Grafico, Desc_Grafico_Lin1, Desc"& _ 
                "_Grafico_Lin2, Desc_Grafico_Lin3, Nivel_Impresion, Tipo_Agrupacion_General, Colo"& _ 
                "r_Fondo, Color_Letra, Con_SubDepartamentos, Descripcion_Idioma1, Descripcion_Idio"& _ 
                "ma2, Descripcion_Idioma3, Descripcion_Idioma4, Ruta_Imagen_Carta, TipoCarta, Tama"& _ 
                "nyo_PLUs, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3"& _ 
                "_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Adapt"& _ 
                "ar_Articulos_EnPantalla_Vending, Tamanyo_PLUS_Vending, Color_Fondo_Vending_Packs"& _ 
                ", Color_Letra1_Vending_Packs, KeyWords, RutaGrafico_SyleNex, Color_Borde_Ve"& _ 
                "nding, Color_Borde_Vending_Packs FROM Departamentos WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel_Impresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Agrupacion_General", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Agrupacion_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Con_SubDepartamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_SubDepartamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Imagen_Carta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Imagen_Carta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoCarta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoCarta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tamanyo_PLUs", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tamanyo_PLUs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra1_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Adaptar_Articulos_EnPantalla_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Adaptar_Articulos_EnPantalla_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tamanyo_PLUS_Vending", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tamanyo_PLUS_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra1_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyWords", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyWords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaGrafico_SyleNex", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaGrafico_SyleNex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Departamentos] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [Des"& _ 
                "cripcion_Abreviada] = @Descripcion_Abreviada, [Ruta_Grafico] = @Ruta_Grafico, [D"& _ 
                "esc_Grafico_Lin1] = @Desc_Grafico_Lin1, [Desc_Grafico_Lin2] = @Desc_Grafico_Lin2"& _ 
                ", [Desc_Grafico_Lin3] = @Desc_Grafico_Lin3, [Nivel_Impresion] = @Nivel_Impresion"& _ 
                ", [Tipo_Agrupacion_General] = @Tipo_Agrupacion_General, [Color_Fondo] = @Color_F"& _ 
                "ondo, [Color_Letra] = @Color_Letra, [Con_SubDepartamentos] = @Con_SubDepartament"& _ 
                "os, [Descripcion_Idioma1] = @Descripcion_Idioma1, [Descripcion_Idioma2] = @Descr"& _ 
                "ipcion_Idioma2, [Descripcion_Idioma3] = @Descripcion_Idioma3, [Descripcion_Idioma"& _ 
                "4] = @Descripcion_Idioma4, [Ruta_Imagen_Carta] = @Ruta_Imagen_Carta, [TipoCarta]"& _ 
                " = @TipoCarta, [Tamanyo_PLUs] = @Tamanyo_PLUs, [Desc_Grafico_Lin1_Vending] = @Des"& _ 
                "c_Grafico_Lin1_Vending, [Desc_Grafico_Lin2_Vending] = @Desc_Grafico_Lin2_Vending,"& _ 
                " [Desc_Grafico_Lin3_Vending] = @Desc_Grafico_Lin3_Vending, [Ruta_Grafico_Vending]"& _ 
                " = @Ruta_Grafico_Vending, [Color_Fondo_Vending] = @Color_Fondo_Vending, [Color_Le"& _ 
                "tra1_Vending] = @Color_Letra1_Vending, [Adaptar_Articulos_EnPantalla_Vending] = @"& _ 
                "Adaptar_Articulos_EnPantalla_Vending, [Tamanyo_PLUS_Vending] = @Tamanyo_PLUS_Ven"& _ 
                "ding, [Color_Fondo_Vending_Packs] = @Color_Fondo_Vending_Packs, [Color_Letra1_Ve"& _ 
                "nding_Packs] = @Color_Letra1_Vending_Packs, [KeyWords] = @KeyWords, [RutaGrafico_"& _ 
                "SyleNex] = @RutaGrafico_SyleNex, [Color_Borde_Vending] = @Color_Borde_"& _ 
                "Vending, [Color_Borde_Vending_Packs] = @Color_Borde_Vending_Packs WHERE (([Codig"& _ 
                "o] = @Original_Codigo) AND ([Descripcion] = @Original_Descripcion) AND ([Descripc"& _ 
                "ion_Abreviada] = @Original_Descripcion_Abreviada) AND ([Ruta_Grafico] = @Origina"& _ 
                "l_Ruta_Grafico) AND ([Desc_Grafico_Lin1] = @Original_Desc_Grafico_Lin1) AND ([De"& _ 
                "sc_Grafico_Lin2] = @Original_Desc_Grafico_Lin2) AND ([Desc_Grafico_Lin3] = @Orig"& _ 
                "inal_Desc_Grafico_Lin3) AND ([Nivel_Impresion] = @Original_Nivel_Impresion) AND "& _ 
                "([Tipo_Agrupacion_General] = @Original_Tipo_Agrupacion_General) AND ([Color_Fond"& _ 
                "o] = @Original_Color_Fondo) AND ([Color_Letra] = @Original_Color_Letra) AND ([Co"& _ 
                "n_SubDepartamentos] = @Original_Con_SubDepartamentos) AND ([Descripcion_Idioma1]"& _ 
                " = @Original_Descripcion_Idioma1) AND ([Descripcion_Idioma2] = @Original_Descrip"& _ 
                "cion_Idioma2) AND ([Descripcion_Idioma3] = @Original_Descripcion_Idioma3) AND (["& _ 
                "Descripcion_Idioma4] = @Original_Descripcion_Idioma4) AND ([Ruta_Imagen_Carta] ="& _ 
                " @Original_Ruta_Imagen_Carta) AND ([TipoCarta] = @Original_TipoCarta) AND ([Tama"& _ 
                "nyo_PLUs] = @Original_Tamanyo_PLUs) AND ([Desc_Grafico_Lin1_Vending] = @Original"& _ 
                "_Desc_Grafico_Lin1_Vending) AND ([Desc_Grafico_Lin2_Vending] = @Original_Desc_Gr"& _ 
                "afico_Lin2_Vending) AND ([Desc_Grafico_Lin3_Vending] = @Original_Desc_Grafico_Li"& _ 
                "n3_Vending) AND ([Ruta_Grafico_Vending] = @Original_Ruta_Grafico_Vending) AND (["& _ 
                "Color_Fondo_Vending] = @Original_Color_Fondo_Vending) AND ([Color_Letra1_Vending"& _ 
                "] = @Original_Color_Letra1_Vending) AND ([Adaptar_Articulos_EnPantalla_Vending] "& _ 
                "= @Original_Adaptar_Articulos_EnPantalla_Vending) AND ([Tamanyo_PLUS_Vending] = @"& _ 
                "Original_Tamanyo_PLUS_Vending) AND ([Color_Fondo_Vending_Packs] = @Original_Color"& _ 
                "_Fondo_Vending_Packs) AND ([Color_Letra1_Vending_Packs] = @Original_Color_Letra1"& _ 
                "_Vending_Packs) AND ([KeyWords] = @Original_KeyWords) AND ([RutaGrafico_Customer"& _ 
                "Food] = @Original_RutaGrafico_SyleNex) AND ([Color_Borde_Vending] = @Origin"& _ 
                "al_Color_Borde_Vending) AND ([Color_Borde_Vending_Packs] = @Original_Color_Borde"& _ 
                "_Vending_Packs));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Descripcio"& _ 
                "n_Abreviada, Ruta_Grafico, Desc_Grafico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Li"& _ 
                "n3, Nivel_Impresion, Tipo_Agrupacion_General, Color_Fondo, Color_Letra, Con_SubD"& _ 
                "epartamentos, Descripcion_Idioma1, Descripcion_Idioma2, Descripcion_Idioma3, Des"& _ 
                "cripcion_Idioma4, Ruta_Imagen_Carta, TipoCarta, Tamanyo_PLUs, Desc_Grafico_Lin1_"& _ 
                "Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vend"& _ 
                "ing, Color_Fondo_Vending, Color_Letra1_Vending, Adaptar_Articulos_EnPantalla_Ven"& _ 
                "ding, Tamanyo_PLUS_Vending, Color_Fondo_Vending_Packs, Color_Letra1_Vending_Pack"& _ 
                "s, KeyWords, RutaGrafico_SyleNex, Color_Borde_Vending, Color_Borde_Vending_"& _ 
                "Packs FROM Departamentos WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel_Impresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Agrupacion_General", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Agrupacion_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Con_SubDepartamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_SubDepartamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Imagen_Carta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Imagen_Carta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoCarta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoCarta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tamanyo_PLUs", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tamanyo_PLUs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra1_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Adaptar_Articulos_EnPantalla_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Adaptar_Articulos_EnPantalla_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tamanyo_PLUS_Vending", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tamanyo_PLUS_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra1_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyWords", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyWords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaGrafico_SyleNex", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaGrafico_SyleNex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel_Impresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Agrupacion_General", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Agrupacion_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Con_SubDepartamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_SubDepartamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Imagen_Carta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Imagen_Carta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoCarta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoCarta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tamanyo_PLUs", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tamanyo_PLUs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra1_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Adaptar_Articulos_EnPantalla_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Adaptar_Articulos_EnPantalla_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tamanyo_PLUS_Vending", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tamanyo_PLUS_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra1_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyWords", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyWords", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaGrafico_SyleNex", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaGrafico_SyleNex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Vending_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Descripcion_Abreviada, Ruta_Grafico, Desc_Gra"& _ 
                "fico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Lin3, Nivel_Impresion, Tipo_Agrupacio"& _ 
                "n_General, Color_Fondo, Color_Letra, Con_SubDepartamentos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Descripcion_Idioma1, Descripcion_Idioma2, Descripcion_Idioma3, Descripcion_Idiom"& _ 
                "a4, Ruta_Imagen_Carta, TipoCarta, Tamanyo_PLUs, Desc_Grafico_Lin1_Vending, Desc_G"& _ 
                "rafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Adaptar_Articulo"& _ 
                "s_EnPantalla_Vending, Tamanyo_PLUS_Vending, Color_Fondo_Vending_Packs, Color_Letr"& _ 
                "a1_Vending_Packs, KeyWords, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "RutaGrafico_SyleNex, Color_Borde_Vending, Color_Borde_Vending_Packs"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     "& _ 
                "       Departamentos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDepartamentos.DepartamentosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDepartamentos.DepartamentosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDepartamentos.DepartamentosDataTable = New DsDepartamentos.DepartamentosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDepartamentos.DepartamentosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDepartamentos) As Integer
            Return Me.Adapter.Update(dataSet, "Departamentos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Descripcion_Abreviada As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Desc_Grafico_Lin1 As String, ByVal Original_Desc_Grafico_Lin2 As String, ByVal Original_Desc_Grafico_Lin3 As String, ByVal Original_Nivel_Impresion As Decimal, ByVal Original_Tipo_Agrupacion_General As Decimal, ByVal Original_Color_Fondo As Integer, ByVal Original_Color_Letra As Integer, ByVal Original_Con_SubDepartamentos As Boolean, ByVal Original_Descripcion_Idioma1 As String, ByVal Original_Descripcion_Idioma2 As String, ByVal Original_Descripcion_Idioma3 As String, ByVal Original_Descripcion_Idioma4 As String, ByVal Original_Ruta_Imagen_Carta As String, ByVal Original_TipoCarta As Decimal, ByVal Original_Tamanyo_PLUs As Decimal, ByVal Original_Desc_Grafico_Lin1_Vending As String, ByVal Original_Desc_Grafico_Lin2_Vending As String, ByVal Original_Desc_Grafico_Lin3_Vending As String, ByVal Original_Ruta_Grafico_Vending As String, ByVal Original_Color_Fondo_Vending As Integer, ByVal Original_Color_Letra1_Vending As Integer, ByVal Original_Adaptar_Articulos_EnPantalla_Vending As Boolean, ByVal Original_Tamanyo_PLUS_Vending As Decimal, ByVal Original_Color_Fondo_Vending_Packs As Integer, ByVal Original_Color_Letra1_Vending_Packs As Integer, ByVal Original_KeyWords As String, ByVal Original_RutaGrafico_SyleNex As String, ByVal Original_Color_Borde_Vending As Integer, ByVal Original_Color_Borde_Vending_Packs As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Abreviada")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Descripcion_Abreviada,String)
            End If
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Desc_Grafico_Lin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin1")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Desc_Grafico_Lin1,String)
            End If
            If (Original_Desc_Grafico_Lin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin2")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Desc_Grafico_Lin2,String)
            End If
            If (Original_Desc_Grafico_Lin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin3")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Desc_Grafico_Lin3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Nivel_Impresion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Tipo_Agrupacion_General,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Color_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Color_Letra,Integer)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Con_SubDepartamentos,Boolean)
            If (Original_Descripcion_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descripcion_Idioma1,String)
            End If
            If (Original_Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Descripcion_Idioma2,String)
            End If
            If (Original_Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Descripcion_Idioma3,String)
            End If
            If (Original_Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Descripcion_Idioma4,String)
            End If
            If (Original_Ruta_Imagen_Carta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Imagen_Carta")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Ruta_Imagen_Carta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_TipoCarta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Tamanyo_PLUs,Decimal)
            If (Original_Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Desc_Grafico_Lin1_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Desc_Grafico_Lin2_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Desc_Grafico_Lin3_Vending,String)
            End If
            If (Original_Ruta_Grafico_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Ruta_Grafico_Vending,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Color_Fondo_Vending,Integer)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Color_Letra1_Vending,Integer)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Adaptar_Articulos_EnPantalla_Vending,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Tamanyo_PLUS_Vending,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Color_Fondo_Vending_Packs,Integer)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Color_Letra1_Vending_Packs,Integer)
            If (Original_KeyWords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyWords")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_KeyWords,String)
            End If
            If (Original_RutaGrafico_SyleNex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaGrafico_SyleNex")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_RutaGrafico_SyleNex,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Color_Borde_Vending,Integer)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Color_Borde_Vending_Packs,Integer)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Grafico As String, ByVal Desc_Grafico_Lin1 As String, ByVal Desc_Grafico_Lin2 As String, ByVal Desc_Grafico_Lin3 As String, ByVal Nivel_Impresion As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Con_SubDepartamentos As Boolean, ByVal Descripcion_Idioma1 As String, ByVal Descripcion_Idioma2 As String, ByVal Descripcion_Idioma3 As String, ByVal Descripcion_Idioma4 As String, ByVal Ruta_Imagen_Carta As String, ByVal TipoCarta As Decimal, ByVal Tamanyo_PLUs As Decimal, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Ruta_Grafico_Vending As String, ByVal Color_Fondo_Vending As Integer, ByVal Color_Letra1_Vending As Integer, ByVal Adaptar_Articulos_EnPantalla_Vending As Boolean, ByVal Tamanyo_PLUS_Vending As Decimal, ByVal Color_Fondo_Vending_Packs As Integer, ByVal Color_Letra1_Vending_Packs As Integer, ByVal KeyWords As String, ByVal RutaGrafico_SyleNex As String, ByVal Color_Borde_Vending As Integer, ByVal Color_Borde_Vending_Packs As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Abreviada")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Descripcion_Abreviada,String)
            End If
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Ruta_Grafico,String)
            End If
            If (Desc_Grafico_Lin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin1")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Desc_Grafico_Lin1,String)
            End If
            If (Desc_Grafico_Lin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin2")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Desc_Grafico_Lin2,String)
            End If
            If (Desc_Grafico_Lin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin3")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Desc_Grafico_Lin3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Nivel_Impresion,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tipo_Agrupacion_General,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Color_Fondo,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Color_Letra,Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Con_SubDepartamentos,Boolean)
            If (Descripcion_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Descripcion_Idioma1,String)
            End If
            If (Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Descripcion_Idioma2,String)
            End If
            If (Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Descripcion_Idioma3,String)
            End If
            If (Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Descripcion_Idioma4,String)
            End If
            If (Ruta_Imagen_Carta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Imagen_Carta")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Ruta_Imagen_Carta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(TipoCarta,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Tamanyo_PLUs,Decimal)
            If (Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Desc_Grafico_Lin1_Vending,String)
            End If
            If (Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Desc_Grafico_Lin2_Vending,String)
            End If
            If (Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Desc_Grafico_Lin3_Vending,String)
            End If
            If (Ruta_Grafico_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Ruta_Grafico_Vending,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Color_Fondo_Vending,Integer)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Color_Letra1_Vending,Integer)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Adaptar_Articulos_EnPantalla_Vending,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Tamanyo_PLUS_Vending,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Color_Fondo_Vending_Packs,Integer)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Color_Letra1_Vending_Packs,Integer)
            If (KeyWords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyWords")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(KeyWords,String)
            End If
            If (RutaGrafico_SyleNex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaGrafico_SyleNex")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(RutaGrafico_SyleNex,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Color_Borde_Vending,Integer)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Color_Borde_Vending_Packs,Integer)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Grafico As String, ByVal Desc_Grafico_Lin1 As String, ByVal Desc_Grafico_Lin2 As String, ByVal Desc_Grafico_Lin3 As String, ByVal Nivel_Impresion As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Con_SubDepartamentos As Boolean, ByVal Descripcion_Idioma1 As String, ByVal Descripcion_Idioma2 As String, ByVal Descripcion_Idioma3 As String, ByVal Descripcion_Idioma4 As String, ByVal Ruta_Imagen_Carta As String, ByVal TipoCarta As Decimal, ByVal Tamanyo_PLUs As Decimal, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Ruta_Grafico_Vending As String, ByVal Color_Fondo_Vending As Integer, ByVal Color_Letra1_Vending As Integer, ByVal Adaptar_Articulos_EnPantalla_Vending As Boolean, ByVal Tamanyo_PLUS_Vending As Decimal, ByVal Color_Fondo_Vending_Packs As Integer, ByVal Color_Letra1_Vending_Packs As Integer, ByVal KeyWords As String, ByVal RutaGrafico_SyleNex As String, ByVal Color_Borde_Vending As Integer, ByVal Color_Borde_Vending_Packs As Integer, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Descripcion_Abreviada As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Desc_Grafico_Lin1 As String, ByVal Original_Desc_Grafico_Lin2 As String, ByVal Original_Desc_Grafico_Lin3 As String, ByVal Original_Nivel_Impresion As Decimal, ByVal Original_Tipo_Agrupacion_General As Decimal, ByVal Original_Color_Fondo As Integer, ByVal Original_Color_Letra As Integer, ByVal Original_Con_SubDepartamentos As Boolean, ByVal Original_Descripcion_Idioma1 As String, ByVal Original_Descripcion_Idioma2 As String, ByVal Original_Descripcion_Idioma3 As String, ByVal Original_Descripcion_Idioma4 As String, ByVal Original_Ruta_Imagen_Carta As String, ByVal Original_TipoCarta As Decimal, ByVal Original_Tamanyo_PLUs As Decimal, ByVal Original_Desc_Grafico_Lin1_Vending As String, ByVal Original_Desc_Grafico_Lin2_Vending As String, ByVal Original_Desc_Grafico_Lin3_Vending As String, ByVal Original_Ruta_Grafico_Vending As String, ByVal Original_Color_Fondo_Vending As Integer, ByVal Original_Color_Letra1_Vending As Integer, ByVal Original_Adaptar_Articulos_EnPantalla_Vending As Boolean, ByVal Original_Tamanyo_PLUS_Vending As Decimal, ByVal Original_Color_Fondo_Vending_Packs As Integer, ByVal Original_Color_Letra1_Vending_Packs As Integer, ByVal Original_KeyWords As String, ByVal Original_RutaGrafico_SyleNex As String, ByVal Original_Color_Borde_Vending As Integer, ByVal Original_Color_Borde_Vending_Packs As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Abreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Descripcion_Abreviada,String)
            End If
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Ruta_Grafico,String)
            End If
            If (Desc_Grafico_Lin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Desc_Grafico_Lin1,String)
            End If
            If (Desc_Grafico_Lin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Desc_Grafico_Lin2,String)
            End If
            If (Desc_Grafico_Lin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin3")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Desc_Grafico_Lin3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Nivel_Impresion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Tipo_Agrupacion_General,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Color_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Color_Letra,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Con_SubDepartamentos,Boolean)
            If (Descripcion_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Descripcion_Idioma1,String)
            End If
            If (Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Descripcion_Idioma2,String)
            End If
            If (Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Descripcion_Idioma3,String)
            End If
            If (Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Descripcion_Idioma4,String)
            End If
            If (Ruta_Imagen_Carta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Imagen_Carta")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Ruta_Imagen_Carta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TipoCarta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Tamanyo_PLUs,Decimal)
            If (Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Desc_Grafico_Lin1_Vending,String)
            End If
            If (Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Desc_Grafico_Lin2_Vending,String)
            End If
            If (Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Desc_Grafico_Lin3_Vending,String)
            End If
            If (Ruta_Grafico_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Ruta_Grafico_Vending,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Color_Fondo_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Color_Letra1_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Adaptar_Articulos_EnPantalla_Vending,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Tamanyo_PLUS_Vending,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Color_Fondo_Vending_Packs,Integer)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Color_Letra1_Vending_Packs,Integer)
            If (KeyWords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyWords")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(KeyWords,String)
            End If
            If (RutaGrafico_SyleNex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaGrafico_SyleNex")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(RutaGrafico_SyleNex,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Color_Borde_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Color_Borde_Vending_Packs,Integer)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Abreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Descripcion_Abreviada,String)
            End If
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Desc_Grafico_Lin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Desc_Grafico_Lin1,String)
            End If
            If (Original_Desc_Grafico_Lin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Desc_Grafico_Lin2,String)
            End If
            If (Original_Desc_Grafico_Lin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin3")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Desc_Grafico_Lin3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Nivel_Impresion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Tipo_Agrupacion_General,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Color_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Color_Letra,Integer)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Con_SubDepartamentos,Boolean)
            If (Original_Descripcion_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Descripcion_Idioma1,String)
            End If
            If (Original_Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Descripcion_Idioma2,String)
            End If
            If (Original_Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Descripcion_Idioma3,String)
            End If
            If (Original_Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Descripcion_Idioma4,String)
            End If
            If (Original_Ruta_Imagen_Carta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Imagen_Carta")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Ruta_Imagen_Carta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_TipoCarta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Tamanyo_PLUs,Decimal)
            If (Original_Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Desc_Grafico_Lin1_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Desc_Grafico_Lin2_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Desc_Grafico_Lin3_Vending,String)
            End If
            If (Original_Ruta_Grafico_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Ruta_Grafico_Vending,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Color_Fondo_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Color_Letra1_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Adaptar_Articulos_EnPantalla_Vending,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Tamanyo_PLUS_Vending,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Color_Fondo_Vending_Packs,Integer)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Color_Letra1_Vending_Packs,Integer)
            If (Original_KeyWords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyWords")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_KeyWords,String)
            End If
            If (Original_RutaGrafico_SyleNex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaGrafico_SyleNex")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_RutaGrafico_SyleNex,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Color_Borde_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Color_Borde_Vending_Packs,Integer)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Grafico As String, ByVal Desc_Grafico_Lin1 As String, ByVal Desc_Grafico_Lin2 As String, ByVal Desc_Grafico_Lin3 As String, ByVal Nivel_Impresion As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Con_SubDepartamentos As Boolean, ByVal Descripcion_Idioma1 As String, ByVal Descripcion_Idioma2 As String, ByVal Descripcion_Idioma3 As String, ByVal Descripcion_Idioma4 As String, ByVal Ruta_Imagen_Carta As String, ByVal TipoCarta As Decimal, ByVal Tamanyo_PLUs As Decimal, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Ruta_Grafico_Vending As String, ByVal Color_Fondo_Vending As Integer, ByVal Color_Letra1_Vending As Integer, ByVal Adaptar_Articulos_EnPantalla_Vending As Boolean, ByVal Tamanyo_PLUS_Vending As Decimal, ByVal Color_Fondo_Vending_Packs As Integer, ByVal Color_Letra1_Vending_Packs As Integer, ByVal KeyWords As String, ByVal RutaGrafico_SyleNex As String, ByVal Color_Borde_Vending As Integer, ByVal Color_Borde_Vending_Packs As Integer, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Descripcion_Abreviada As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Desc_Grafico_Lin1 As String, ByVal Original_Desc_Grafico_Lin2 As String, ByVal Original_Desc_Grafico_Lin3 As String, ByVal Original_Nivel_Impresion As Decimal, ByVal Original_Tipo_Agrupacion_General As Decimal, ByVal Original_Color_Fondo As Integer, ByVal Original_Color_Letra As Integer, ByVal Original_Con_SubDepartamentos As Boolean, ByVal Original_Descripcion_Idioma1 As String, ByVal Original_Descripcion_Idioma2 As String, ByVal Original_Descripcion_Idioma3 As String, ByVal Original_Descripcion_Idioma4 As String, ByVal Original_Ruta_Imagen_Carta As String, ByVal Original_TipoCarta As Decimal, ByVal Original_Tamanyo_PLUs As Decimal, ByVal Original_Desc_Grafico_Lin1_Vending As String, ByVal Original_Desc_Grafico_Lin2_Vending As String, ByVal Original_Desc_Grafico_Lin3_Vending As String, ByVal Original_Ruta_Grafico_Vending As String, ByVal Original_Color_Fondo_Vending As Integer, ByVal Original_Color_Letra1_Vending As Integer, ByVal Original_Adaptar_Articulos_EnPantalla_Vending As Boolean, ByVal Original_Tamanyo_PLUS_Vending As Decimal, ByVal Original_Color_Fondo_Vending_Packs As Integer, ByVal Original_Color_Letra1_Vending_Packs As Integer, ByVal Original_KeyWords As String, ByVal Original_RutaGrafico_SyleNex As String, ByVal Original_Color_Borde_Vending As Integer, ByVal Original_Color_Borde_Vending_Packs As Integer) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Descripcion_Abreviada, Ruta_Grafico, Desc_Grafico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Lin3, Nivel_Impresion, Tipo_Agrupacion_General, Color_Fondo, Color_Letra, Con_SubDepartamentos, Descripcion_Idioma1, Descripcion_Idioma2, Descripcion_Idioma3, Descripcion_Idioma4, Ruta_Imagen_Carta, TipoCarta, Tamanyo_PLUs, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Adaptar_Articulos_EnPantalla_Vending, Tamanyo_PLUS_Vending, Color_Fondo_Vending_Packs, Color_Letra1_Vending_Packs, KeyWords, RutaGrafico_SyleNex, Color_Borde_Vending, Color_Borde_Vending_Packs, Original_Codigo, Original_Descripcion, Original_Descripcion_Abreviada, Original_Ruta_Grafico, Original_Desc_Grafico_Lin1, Original_Desc_Grafico_Lin2, Original_Desc_Grafico_Lin3, Original_Nivel_Impresion, Original_Tipo_Agrupacion_General, Original_Color_Fondo, Original_Color_Letra, Original_Con_SubDepartamentos, Original_Descripcion_Idioma1, Original_Descripcion_Idioma2, Original_Descripcion_Idioma3, Original_Descripcion_Idioma4, Original_Ruta_Imagen_Carta, Original_TipoCarta, Original_Tamanyo_PLUs, Original_Desc_Grafico_Lin1_Vending, Original_Desc_Grafico_Lin2_Vending, Original_Desc_Grafico_Lin3_Vending, Original_Ruta_Grafico_Vending, Original_Color_Fondo_Vending, Original_Color_Letra1_Vending, Original_Adaptar_Articulos_EnPantalla_Vending, Original_Tamanyo_PLUS_Vending, Original_Color_Fondo_Vending_Packs, Original_Color_Letra1_Vending_Packs, Original_KeyWords, Original_RutaGrafico_SyleNex, Original_Color_Borde_Vending, Original_Color_Borde_Vending_Packs)
        End Function
    End Class
    
End Namespace
