Partial Public Class DsPassWords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PasswordsDiscoDataTable
        Inherits Global.System.Data.TypedTableBase(Of PasswordsDiscoRow)
        
        Private columnUsuario As Global.System.Data.DataColumn
        
        Private columnPassWord As Global.System.Data.DataColumn
        
        Private columnPermisos As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PasswordsDiscoRowChanging As PasswordsDiscoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PasswordsDiscoRowChanged As PasswordsDiscoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PasswordsDiscoRowDeleting As PasswordsDiscoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PasswordsDiscoRowDeleted As PasswordsDiscoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnPermisos = New Global.System.Data.DataColumn("Permisos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermisos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUsuario}, true))
            Me.columnUsuario.AllowDBNull = false
            Me.columnUsuario.Unique = true
            Me.columnPassWord.AllowDBNull = false
            Me.columnPassWord.MaxLength = 4
            Me.columnPermisos.AllowDBNull = false
            Me.columnPermisos.MaxLength = 300
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPasswordsDiscoRow() As PasswordsDiscoRow
            Return CType(Me.NewRow,PasswordsDiscoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PasswordsDiscoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PasswordsDiscoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PasswordsDiscoRowChangedEvent) Is Nothing) Then
                RaiseEvent PasswordsDiscoRowChanged(Me, New PasswordsDiscoRowChangeEvent(CType(e.Row,PasswordsDiscoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PasswordsDiscoRowChangingEvent) Is Nothing) Then
                RaiseEvent PasswordsDiscoRowChanging(Me, New PasswordsDiscoRowChangeEvent(CType(e.Row,PasswordsDiscoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PasswordsDiscoRowDeletedEvent) Is Nothing) Then
                RaiseEvent PasswordsDiscoRowDeleted(Me, New PasswordsDiscoRowChangeEvent(CType(e.Row,PasswordsDiscoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PasswordsDiscoRowDeletingEvent) Is Nothing) Then
                RaiseEvent PasswordsDiscoRowDeleting(Me, New PasswordsDiscoRowChangeEvent(CType(e.Row,PasswordsDiscoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePasswordsDiscoRow(ByVal row As PasswordsDiscoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPassWords = New DsPassWords()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PasswordsDiscoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PassWordsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PassWordsRow)
        
        Private columnUsuario As Global.System.Data.DataColumn
        
        Private columnPassWord As Global.System.Data.DataColumn
        
        Private columnGeneral_AccesoSoloTpv As Global.System.Data.DataColumn
        
        Private columnGeneral_AccesoTotal As Global.System.Data.DataColumn
        
        Private columnFicheros_Iva As Global.System.Data.DataColumn
        
        Private columnFicheros_FormasPago As Global.System.Data.DataColumn
        
        Private columnFicheros_Impresoras As Global.System.Data.DataColumn
        
        Private columnFicheros_Locales As Global.System.Data.DataColumn
        
        Private columnFicheros_TiposMoneda As Global.System.Data.DataColumn
        
        Private columnFicheros_Turnos As Global.System.Data.DataColumn
        
        Private columnFicheros_Poblaciones As Global.System.Data.DataColumn
        
        Private columnFicheros_Empleados As Global.System.Data.DataColumn
        
        Private columnFicheros_Salones As Global.System.Data.DataColumn
        
        Private columnFicheros_DisenoSalones As Global.System.Data.DataColumn
        
        Private columnFicheros_Clientes As Global.System.Data.DataColumn
        
        Private columnFicheros_ParamGenerales As Global.System.Data.DataColumn
        
        Private columnDepArt_Departamentos As Global.System.Data.DataColumn
        
        Private columnDepArt_PerfilComentarios As Global.System.Data.DataColumn
        
        Private columnDepArt_Articulos As Global.System.Data.DataColumn
        
        Private columnDepArt_PerfilDepArt As Global.System.Data.DataColumn
        
        Private columnDepArt_GruposComentarios As Global.System.Data.DataColumn
        
        Private columnDepArt_Comentarios As Global.System.Data.DataColumn
        
        Private columnDepArt_GruposMenu As Global.System.Data.DataColumn
        
        Private columnDepArt_Menus As Global.System.Data.DataColumn
        
        Private columnDepArt_FastFood As Global.System.Data.DataColumn
        
        Private columnDepArt_MaxiPantallas As Global.System.Data.DataColumn
        
        Private columnTpv_TpvTactil As Global.System.Data.DataColumn
        
        Private columnComunic_Config_Central As Global.System.Data.DataColumn
        
        Private columnComunic_Config_Terminal As Global.System.Data.DataColumn
        
        Private columnComunic_Config_Plantilla As Global.System.Data.DataColumn
        
        Private columnComunic_Envio_Ventas As Global.System.Data.DataColumn
        
        Private columnComunic_Envio_Datos As Global.System.Data.DataColumn
        
        Private columnComunic_Recepcion As Global.System.Data.DataColumn
        
        Private columnComunic_Envio_Prog As Global.System.Data.DataColumn
        
        Private columnComunic_Recepcion_Progra As Global.System.Data.DataColumn
        
        Private columnConfigTPV_ParamTerminal As Global.System.Data.DataColumn
        
        Private columnConfigTPV_EmpleadoTerm As Global.System.Data.DataColumn
        
        Private columnConfigTPV_HoraFeliz As Global.System.Data.DataColumn
        
        Private columnConfigTPV_ImpAuxiliares As Global.System.Data.DataColumn
        
        Private columnConfigTPV_Botonera As Global.System.Data.DataColumn
        
        Private columnStock_Proveedores As Global.System.Data.DataColumn
        
        Private columnStock_Almacenes As Global.System.Data.DataColumn
        
        Private columnStock_MotivosTraspaso As Global.System.Data.DataColumn
        
        Private columnStock_Familias As Global.System.Data.DataColumn
        
        Private columnStock_SubFamilias As Global.System.Data.DataColumn
        
        Private columnStock_Articulos As Global.System.Data.DataColumn
        
        Private columnStock_TraspasoAlmacen As Global.System.Data.DataColumn
        
        Private columnStock_Regularizacion As Global.System.Data.DataColumn
        
        Private columnStock_Fabricacion As Global.System.Data.DataColumn
        
        Private columnStock_ResumenVentas As Global.System.Data.DataColumn
        
        Private columnStock_TraspasoVentas As Global.System.Data.DataColumn
        
        Private columnStock_Pedidos As Global.System.Data.DataColumn
        
        Private columnStock_Albaranes As Global.System.Data.DataColumn
        
        Private columnStock_Facturas As Global.System.Data.DataColumn
        
        Private columnStock_PlantillaPedidos As Global.System.Data.DataColumn
        
        Private columnStock_BorradorTotal As Global.System.Data.DataColumn
        
        Private columnStock_Regenerador As Global.System.Data.DataColumn
        
        Private columnUtilidades_Configuracion_Basica As Global.System.Data.DataColumn
        
        Private columnUtilidades_Configuracion_Avanzada As Global.System.Data.DataColumn
        
        Private columnUtilidades_Conectar_a As Global.System.Data.DataColumn
        
        Private columnUtilidades_Conexiones_OffLine As Global.System.Data.DataColumn
        
        Private columnUtilidades_TermDefecto As Global.System.Data.DataColumn
        
        Private columnUtilidades_DisImpDriver As Global.System.Data.DataColumn
        
        Private columnUtilidades_DisImpMatricial As Global.System.Data.DataColumn
        
        Private columnUtilidades_ReabrirTurnos As Global.System.Data.DataColumn
        
        Private columnUtilidades_Passwords As Global.System.Data.DataColumn
        
        Private columnUtilidades_Borradores As Global.System.Data.DataColumn
        
        Private columnUtilidades_ParamCC As Global.System.Data.DataColumn
        
        Private columnUtilidades_CintaControl As Global.System.Data.DataColumn
        
        Private columnUtilidades_CopiasSeguridad As Global.System.Data.DataColumn
        
        Private columnUtilidades_ActivarLicencia As Global.System.Data.DataColumn
        
        Private columnUtilidades_EnvLocalTaC As Global.System.Data.DataColumn
        
        Private columnUtilidades_EnvLocalCaT As Global.System.Data.DataColumn
        
        Private columnFactur_Facturacion As Global.System.Data.DataColumn
        
        Private columnFactur_ConsultaDocumentos As Global.System.Data.DataColumn
        
        Private columnFactur_Listados As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfBalanzas As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfGrabadoras As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfPulseras As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfHuella As Global.System.Data.DataColumn
        
        Private columnUtilidades_GrabacionTarjetas As Global.System.Data.DataColumn
        
        Private columnUtilidades_Fidelizacion_Puntos As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_Importacion As Global.System.Data.DataColumn
        
        Private columnStock_Desactualizar_Ventas As Global.System.Data.DataColumn
        
        Private columnStock_Tipos_Albaran As Global.System.Data.DataColumn
        
        Private columnStock_Entrada_Inicial As Global.System.Data.DataColumn
        
        Private columnStock_Comprobacion As Global.System.Data.DataColumn
        
        Private columnStock_Inventario As Global.System.Data.DataColumn
        
        Private columnStock_Entrada As Global.System.Data.DataColumn
        
        Private columnStock_Modif_Precios_Fichero As Global.System.Data.DataColumn
        
        Private columnFicheros_TipoEmpleado As Global.System.Data.DataColumn
        
        Private columnUtilidades_CP_Entrada_Salida As Global.System.Data.DataColumn
        
        Private columnUtilidades_CP_Listados As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_Galvonia As Global.System.Data.DataColumn
        
        Private columnUtilidades_ImporExpor_Datos As Global.System.Data.DataColumn
        
        Private columnDepArt_Modif_Masiva_Plus As Global.System.Data.DataColumn
        
        Private columnDepArt_Modif_Masiva_PerfilesPlus As Global.System.Data.DataColumn
        
        Private columnFicheros_Calles_SDO As Global.System.Data.DataColumn
        
        Private columnFicheros_Repartidores_SDO As Global.System.Data.DataColumn
        
        Private columnFicheros_Zonas_SDO As Global.System.Data.DataColumn
        
        Private columnFicheros_Clientes_SDO As Global.System.Data.DataColumn
        
        Private columnFicheros_Config_SDO As Global.System.Data.DataColumn
        
        Private columnComunic_Envio_Instan As Global.System.Data.DataColumn
        
        Private columnComunic_Recepcion_Instan As Global.System.Data.DataColumn
        
        Private columnComunic_Conectar_a As Global.System.Data.DataColumn
        
        Private columnComunic_Raport_Envio As Global.System.Data.DataColumn
        
        Private columnComunic_Raport_Recepcion As Global.System.Data.DataColumn
        
        Private columnStock_PrePedidos As Global.System.Data.DataColumn
        
        Private columnStock_VisorRapports As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_PDA As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_PGC As Global.System.Data.DataColumn
        
        Private columnUtilidades_Traspaso_PGC As Global.System.Data.DataColumn
        
        Private columnUtilidades_FusionCortesRed As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigLabware As Global.System.Data.DataColumn
        
        Private columnStock_PedidosCentral As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConectarBdpClassic As Global.System.Data.DataColumn
        
        Private columnUtilidades_ActualizarDatosDelCalT As Global.System.Data.DataColumn
        
        Private columnDepArt_PerfilPlusGrafico As Global.System.Data.DataColumn
        
        Private columnFicheros_Series As Global.System.Data.DataColumn
        
        Private columnFactur_SelecAlba As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigPossControl As Global.System.Data.DataColumn
        
        Private columnGestion_AgenciasTransporte As Global.System.Data.DataColumn
        
        Private columnGestion_Zonas As Global.System.Data.DataColumn
        
        Private columnGestion_Representantes As Global.System.Data.DataColumn
        
        Private columnGestion_TiposRemesas As Global.System.Data.DataColumn
        
        Private columnGestion_TiposClientes As Global.System.Data.DataColumn
        
        Private columnGestion_MediosCobros As Global.System.Data.DataColumn
        
        Private columnGestion_Tarifas As Global.System.Data.DataColumn
        
        Private columnGestion_TiposArticulos As Global.System.Data.DataColumn
        
        Private columnGestion_Marcas As Global.System.Data.DataColumn
        
        Private columnGestion_Clientes As Global.System.Data.DataColumn
        
        Private columnGestion_Albaranes As Global.System.Data.DataColumn
        
        Private columnGestion_Pedidos As Global.System.Data.DataColumn
        
        Private columnGestion_Facturas As Global.System.Data.DataColumn
        
        Private columnGestion_Presupuestos As Global.System.Data.DataColumn
        
        Private columnGestion_PedidosProgramados As Global.System.Data.DataColumn
        
        Private columnGestion_FacturacionFechas As Global.System.Data.DataColumn
        
        Private columnGestion_FacturacionSeleccion As Global.System.Data.DataColumn
        
        Private columnGestion_Remesas As Global.System.Data.DataColumn
        
        Private columnGestion_Cobros As Global.System.Data.DataColumn
        
        Private columnGestion_CtaCorriente As Global.System.Data.DataColumn
        
        Private columnStock_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnUtilidades_NumeracionClientes As Global.System.Data.DataColumn
        
        Private columnGestion_Listados As Global.System.Data.DataColumn
        
        Private columnUtilidades_Multiempresa As Global.System.Data.DataColumn
        
        Private columnGestion_EnviosPDF As Global.System.Data.DataColumn
        
        Private columnStock_Etiquetas As Global.System.Data.DataColumn
        
        Private columnComunic_ReenvioDatosGestion As Global.System.Data.DataColumn
        
        Private columnDepArt_ModifTarifas As Global.System.Data.DataColumn
        
        Private columnUtilidades_PasarelaPago As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigSMS As Global.System.Data.DataColumn
        
        Private columnUtilidades_Segunda_Pantalla As Global.System.Data.DataColumn
        
        Private columnUtilidades_ListadosEspeciales As Global.System.Data.DataColumn
        
        Private columnComunic_PlantillaRecepcion As Global.System.Data.DataColumn
        
        Private columnFicheros_RelacionesPublicas As Global.System.Data.DataColumn
        
        Private columnUtilidades_ListadosExternos As Global.System.Data.DataColumn
        
        Private columnDepArt_ModMasivaOfertas As Global.System.Data.DataColumn
        
        Private columnGestion_ModMasivaClientes As Global.System.Data.DataColumn
        
        Private columnUtilidades_CopiasProgramadas As Global.System.Data.DataColumn
        
        Private columnFicheros_ConfigGuardarropa As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigPuestaACero As Global.System.Data.DataColumn
        
        Private columnFicheros_DefinicionPlanning As Global.System.Data.DataColumn
        
        Private columnDepArt_Bonos As Global.System.Data.DataColumn
        
        Private columnDepArt_Tratamientos As Global.System.Data.DataColumn
        
        Private columnFicheros_FichaSalud As Global.System.Data.DataColumn
        
        Private columnFicheros_Consulta_Planning As Global.System.Data.DataColumn
        
        Private columnFicheros_Historial As Global.System.Data.DataColumn
        
        Private columnUtilidades_Acceso_Clientes As Global.System.Data.DataColumn
        
        Private columnStocks_Num_Series As Global.System.Data.DataColumn
        
        Private columnStocks_Fabricacion_NSeries As Global.System.Data.DataColumn
        
        Private columnUtilidades_TeclasTPV As Global.System.Data.DataColumn
        
        Private columnDepArt_Temporadas As Global.System.Data.DataColumn
        
        Private columnDepArt_DefinicionPlantillas As Global.System.Data.DataColumn
        
        Private columnDepArt_ActivarRebajas As Global.System.Data.DataColumn
        
        Private columnFactur_ConfigRemesas As Global.System.Data.DataColumn
        
        Private columnFactur_Remesas As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigLectorTarjetas As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigRecargaMovil As Global.System.Data.DataColumn
        
        Private columnComunic_ConsultaStockOnLine As Global.System.Data.DataColumn
        
        Private columnFicheros_Modistas As Global.System.Data.DataColumn
        
        Private columnStock_ConsultaStockOnLine As Global.System.Data.DataColumn
        
        Private columnStock_VisualizHistComprobacion As Global.System.Data.DataColumn
        
        Private columnStock_ModifMasivaStockMinMax As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigCajonAut As Global.System.Data.DataColumn
        
        Private columnUtilidades_DevuloIVA As Global.System.Data.DataColumn
        
        Private columnUtilidades_PerfilListados As Global.System.Data.DataColumn
        
        Private columnConfigTPV_GruposTerminales As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigAndroid As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigCartaElectronica As Global.System.Data.DataColumn
        
        Private columnDepArt_ArticulosCartaElectronica As Global.System.Data.DataColumn
        
        Private columnStock_CopiarStockMinMax As Global.System.Data.DataColumn
        
        Private columnStock_PlantillaPedCentral As Global.System.Data.DataColumn
        
        Private columnDepArt_ComentAbonosAnulaciones As Global.System.Data.DataColumn
        
        Private columnDepArt_ConfigPreciosProg As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_Jalterix As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_SegurWifi As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_BalAutoventa As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigBalEmpaquetado As Global.System.Data.DataColumn
        
        Private columnTpv_Empaquetado As Global.System.Data.DataColumn
        
        Private columnTpv_Autoventa As Global.System.Data.DataColumn
        
        Private columnGeneral_AccesoSoloEmpaquetado As Global.System.Data.DataColumn
        
        Private columnGeneral_AccesoSoloAutoventa As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigMensajeria As Global.System.Data.DataColumn
        
        Private columnDepArt_Sugerencias As Global.System.Data.DataColumn
        
        Private columnDepArt_ArticulosIdiomas As Global.System.Data.DataColumn
        
        Private columnFicheros_Idiomas As Global.System.Data.DataColumn
        
        Private columnConfigTPV_FacturacionPorDepar As Global.System.Data.DataColumn
        
        Private columnFactur_ReimpresionFra As Global.System.Data.DataColumn
        
        Private columnUtilidades_LineReport As Global.System.Data.DataColumn
        
        Private columnUtilidades_ResolucionPantalla As Global.System.Data.DataColumn
        
        Private columnDepArt_AvisosCocina As Global.System.Data.DataColumn
        
        Private columnDepArt_Packs As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_Vending As Global.System.Data.DataColumn
        
        Private columnUtilidades_Est_castaElectronica As Global.System.Data.DataColumn
        
        Private columnDepArt_ModManualOfertas As Global.System.Data.DataColumn
        
        Private columnDepArt_PerfilSuplementos As Global.System.Data.DataColumn
        
        Private columnDepArt_EntradaRapidaPlus As Global.System.Data.DataColumn
        
        Private columnDepArt_ModifPreciosPlus As Global.System.Data.DataColumn
        
        Private columnDepArt_EntradaRapidaCodAlt As Global.System.Data.DataColumn
        
        Private columnDepArt_Alergias As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigSuTurno As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigContadorInformes As Global.System.Data.DataColumn
        
        Private columnStock_ActPreciosAlbaranes As Global.System.Data.DataColumn
        
        Private columnUtilidades_EnvioSMSAniversarios As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigJalsavelnda As Global.System.Data.DataColumn
        
        Private columnUtilidades_ArrancarPararJalsavelnda As Global.System.Data.DataColumn
        
        Private columnFicheros_ConfigEncargos As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigNoMasTickets As Global.System.Data.DataColumn
        
        Private columnDepArt_Almacenes_Virtuales As Global.System.Data.DataColumn
        
        Private columnConfigTPV_TeclasMacro As Global.System.Data.DataColumn
        
        Private columnUtilidades_Config_WinHandy As Global.System.Data.DataColumn
        
        Private columnUtilidades_WebLink As Global.System.Data.DataColumn
        
        Private columnGeneral_Bloquear_Minimizar As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigLapsopay As Global.System.Data.DataColumn
        
        Private columnConfigTPV_ColoresTPV As Global.System.Data.DataColumn
        
        Private columnDepArt_Perfil_FastFoods As Global.System.Data.DataColumn
        
        Private columnConfigTPV_EnvioInformesPorEmail As Global.System.Data.DataColumn
        
        Private columnStock_InactivadorArticulos As Global.System.Data.DataColumn
        
        Private columnComunic_Visualizador As Global.System.Data.DataColumn
        
        Private columnFicheros_PerfilReservas As Global.System.Data.DataColumn
        
        Private columnFicheros_CalendarioReservas As Global.System.Data.DataColumn
        
        Private columnUtilidades_DatosEmpresa_CP As Global.System.Data.DataColumn
        
        Private columnUtilidades_MotivosModificacion_CP As Global.System.Data.DataColumn
        
        Private columnConectividad_Sincronizacion As Global.System.Data.DataColumn
        
        Private columnDepArt_ModifGraficos As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigRecever As Global.System.Data.DataColumn
        
        Private columnComunic_Config_Capturador As Global.System.Data.DataColumn
        
        Private columnDepArt_ModifOfertasTda As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigSubscripcion As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfiguracionTicketBAI As Global.System.Data.DataColumn
        
        Private columnUtilidades_DocumnetosTicketBAI As Global.System.Data.DataColumn
        
        Private columnUtilidades_VisorTicketBAI As Global.System.Data.DataColumn
        
        Private columnConfigTPV_SeriesTpv As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigSyleNex As Global.System.Data.DataColumn
        
        Private columnUtilidades_VisorBorradosBD As Global.System.Data.DataColumn
        
        Private columnConfigTpv_BloqueoAperturaCaja As Global.System.Data.DataColumn
        
        Private columnUtilidades_Gstock As Global.System.Data.DataColumn
        
        Private columnUtilidades_CoverManager As Global.System.Data.DataColumn
        
        Private columnUtilidades_FacturasSustitutivas As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigWebHooks As Global.System.Data.DataColumn
        
        Private columnGeneral_AccesoSoloEntradaSalidas As Global.System.Data.DataColumn
        
        Private columnStock_PagoFacturasCompra As Global.System.Data.DataColumn
        
        Private columnGastos_MediosPagos As Global.System.Data.DataColumn
        
        Private columnGastos_TiposGastos As Global.System.Data.DataColumn
        
        Private columnGastos_Facturas As Global.System.Data.DataColumn
        
        Private columnGastos_Transferencias As Global.System.Data.DataColumn
        
        Private columnDepArt_ModifPrecioUNArticulo As Global.System.Data.DataColumn
        
        Private columnGestion_PlantillasRecurrentes As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigAutoFactura As Global.System.Data.DataColumn
        
        Private columnUtilidades_PublicarAutoFactura As Global.System.Data.DataColumn
        
        Private columnUtilidades_ProcesarAutoFactura As Global.System.Data.DataColumn
        
        Private columnUtilidades_VisorErroresAutoFactura As Global.System.Data.DataColumn
        
        Private columnUtilidades_ConfigAdhoc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PassWords"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PassWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property General_AccesoSoloTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_AccesoSoloTpv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property General_AccesoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_AccesoTotal
            End Get
        End Property
        
        Public Event PassWordsRowChanging As PassWordsRowChangeEventHandler
        
        Public Event PassWordsRowChanged As PassWordsRowChangeEventHandler
        
    End Class
    
End Class
