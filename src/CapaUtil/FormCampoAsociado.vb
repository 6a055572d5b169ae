' Shows a picker of data fields that can be placed on a print design, grouped by section, and
' hands the chosen field back to the caller as a new panel. CargarCDSActual decrypts and reads the
' design configuration file into ZDsConfiguracionDisenyo, filters the fields, prunes sections with
' no visible fields, and adds extra fields when certain switches in zClsModifInternaCU are active.
' It then calls RealizarCambioSeccion, which picks the section to show and filters the section
' combo. ButtonInsertar turns the current field row into a PanelResize through DrToPanel and
' raises InsertarCampo. MascaraNombreDisenyo, FiltroAplicacion and MostrarCamposCodigoDeBarras
' must be set before the load, because they are only read while loading.
Imports Traducs

Public Class FormCampoAsociado
    Inherits FormBaseVisualConPie
    ''' <summary>
    ''' Becomes True only at the end of a successful CargarCDSActual. It stops the Load handler from
    ''' loading twice, and it lets the CodSeccion setter refresh the view only once data exists.
    ''' </summary>
    Private m_Cargado As Boolean = False
    ''' <summary>
    ''' The requested section code. RealizarCambioSeccion may overwrite it directly with the section
    ''' it actually resolves to, so reading CodSeccion afterwards can return a different code than
    ''' the one set.
    ''' </summary>
    Private m_CodSeccion As Integer = 0
    ''' <summary>
    ''' Design mask that picks which extra fields are added while loading and which combo filter
    ''' RealizarCambioSeccion builds. It starts as TIBMAT, and changing it after loading has no
    ''' effect until the next load.
    ''' </summary>
    Dim m_MascaraNombreDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT
    Private m_CierreDirectoEnEleccion As Boolean = False
    Dim m_NombreCDS As String
    Dim m_MostrarCamposCodigoDeBarras As Boolean = False
    ''' <summary>
    ''' A DataView filter expression over CamposAsociados columns. CargarCDSActual joins it with
    ''' AND, so it must be a complete expression that can stand on its own.
    ''' </summary>
    Dim m_FiltroAplicacion As String
    ''' <summary>
    ''' Raised once per successful insertion, with the PanelResize built by DrToPanel typed as
    ''' zIImpresionElementos.
    ''' </summary>
    Public Event InsertarCampo(ByVal Panel As zIImpresionElementos)
    ''' <summary>
    ''' TraducirFormulario runs after InitializeComponent because it writes to controls that
    ''' InitializeComponent creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        Me.TraducirFormulario()
    End Sub

    ''' <summary>
    ''' Setting this only stores the path and does not reload. Use RecargarCDS to switch files on a
    ''' form that has already loaded.
    ''' </summary>
    Public Property NombreCDS() As String
        Get
            Return Me.m_NombreCDS
        End Get
        Set(ByVal Value As String)
            If Me.m_NombreCDS <> Value Then
                Me.m_NombreCDS = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Indica si debemos mostrar los campos para Codigo de barras
    ''' </summary>
    ''' <value>Un Booleano</value>
    ''' <returns>Un Booleano</returns>
    ''' <remarks>
    '''  Por defecto disponible Visible
    ''' </remarks>
    Public Property MostrarCamposCodigoDeBarras() As Boolean
        Get
            Return Me.m_MostrarCamposCodigoDeBarras
        End Get
        Set(ByVal Value As Boolean)
            Me.m_MostrarCamposCodigoDeBarras = Value
        End Set
    End Property

    ''' <summary>
    ''' Filtro de carga de campos de acuerdo con el disenyo en el que nos encontramos
    ''' </summary>
    ''' <value>Una cadena con el Filtro</value>
    ''' <returns>Una cadena con el Filtro</returns>
    ''' <remarks>
    ''' Hay filtros por departamento para que no salgan campos sobrantes en los disenyos.
    ''' Aqui se mira si todos los campos asociados devueltos pertenecen a secciones existentes
    ''' en este disenyo.
    ''' </remarks>
    Public Property FiltroAplicacion() As String
        Get
            Return Me.m_FiltroAplicacion
        End Get
        Set(ByVal Value As String)
            Me.m_FiltroAplicacion = Value
        End Set
    End Property

    ''' <summary>
    ''' Reloads only when the path differs. Passing the path already stored does nothing, even if
    ''' the file has changed on disk since it was read.
    ''' </summary>
    Public Sub RecargarCDS(ByVal NomCDS As String)
        If Me.m_NombreCDS <> NomCDS Then
            Me.m_NombreCDS = NomCDS
            Me.CargarCDSActual()
        End If
    End Sub
    ''' <summary>
    ''' Clears the dataset first, so if the file no longer exists the picker is left empty and
    ''' m_Cargado keeps its previous value. The whole pipeline runs in order: read, filter, prune
    ''' sections, translate sections, add extra fields, name fields, accept changes, resolve the
    ''' section.
    ''' </summary>
    Private Sub CargarCDSActual()
        Me.ZDsConfiguracionDisenyo.Clear()
        If System.IO.File.Exists(m_NombreCDS) Then
            ' The file is read through the decryptor from zModImpresionDeclaracions.Crypto, and
            ' ReadXml parses the resulting plain text. The Using blocks also dispose the streams,
            ' so the explicit Close and Dispose calls inside only close them earlier.
            Using ArchivoEntrada As New IO.FileStream(m_NombreCDS, IO.FileMode.OpenOrCreate, IO.FileAccess.Read)
            Using CST As New Security.Cryptography.CryptoStream(ArchivoEntrada, zModImpresionDeclaracions.Crypto.DameDesencriptador, Security.Cryptography.CryptoStreamMode.Read)
            Using SR As New IO.StreamReader(CST)
            'Cargar el CDS
            Me.ZDsConfiguracionDisenyo.ReadXml(SR)
            'Cerrar Stream
            SR.Close()
            SR.Dispose()
            'Cerrar Cryptostream
            CST.Close()
            CST.Dispose()
            'Cerrar archivo
            ArchivoEntrada.Close()
            ArchivoEntrada.Dispose()
            End Using
            End Using
            End Using
            ' Builds the grid filter. For example, FiltroAplicacion "Depto = 1" with barcode
            ' fields hidden gives "Depto = 1 AND SoloCodigoBarras = 'FALSE'". An empty
            ' FiltroAplicacion with barcode fields shown leaves the filter empty.
            Me.CamposAsociadosBindingSource.Filter = ""
            If Not String.IsNullOrEmpty(Me.m_FiltroAplicacion) Then
                'Segun nos piden, no podemos poner el campo de codigo de barras, ya que sino, podemos ir a errores
                If Me.m_MostrarCamposCodigoDeBarras Then
                    Me.CamposAsociadosBindingSource.Filter = Me.m_FiltroAplicacion
                Else
                    Me.CamposAsociadosBindingSource.Filter = Me.m_FiltroAplicacion & " AND SoloCodigoBarras = 'FALSE'"
                End If
            Else
                If Not Me.m_MostrarCamposCodigoDeBarras Then
                    Me.CamposAsociadosBindingSource.Filter = "SoloCodigoBarras = 'FALSE'"
                End If
            End If
            ' Reuses the grid filter as a suffix for the per-section count below. For example, the
            ' filter "SoloCodigoBarras = 'FALSE'" becomes " AND SoloCodigoBarras = 'FALSE'".
            Dim txtFiltroCampos As String = ""
            If Me.CamposAsociadosBindingSource.Filter.Length > 0 Then
                txtFiltroCampos = String.Format(" AND {0}", Me.CamposAsociadosBindingSource.Filter)
            End If
            'Vemos que no nos pase secciones a las que no tenemos derechos
            For Each fila As zDsConfiguracionDisenyo.SeccionRow In Me.ZDsConfiguracionDisenyo.Seccion.Select
                ' Null links are replaced with 0 so that later code can compare them to numbers.
                ' RealizarCambioSeccion treats SeccionCamposAsociados = 0 as "no redirection", and
                ' its combo filter tests for = 0.
                If fila.IsSeccionCabeceraNull Then fila.SeccionCabecera = 0
                If fila.IsSeccionPieNull Then fila.SeccionPie = 0
                If fila.IsSeccionParentNull Then fila.SeccionParent = 0
                If fila.IsSeccionCamposAsociadosNull Then fila.SeccionCamposAsociados = 0
                fila.TablaBase = fila.TablaBase.ToLower.Trim
                ' Section code 32 is never pruned. Every other section is deleted when no field
                ' passes the same filter the grid uses. For example, section 5 is queried as
                ' "Seccion = 5 AND SoloCodigoBarras = 'FALSE'", and if that returns nothing the
                ' section disappears from the combo.
                If fila.codSeccion <> 32 Then
                    If Me.ZDsConfiguracionDisenyo.CamposAsociados.Select(String.Format("Seccion = {0:0}{1}", fila.codSeccion.ToString, txtFiltroCampos)).Length < 1 Then
                        fila.Delete()
                    End If
                End If
            Next fila
            ' Select() skips rows deleted above, so only the surviving sections get their
            ' translated names.
            For Each fila As zDsConfiguracionDisenyo.SeccionRow In Me.ZDsConfiguracionDisenyo.Seccion.Select
                If fila.CodTraduc > 0 Then
                    fila.NombreSeccion = Traducs.Traduc(fila.CodTraduc)
                End If
            Next
            'CAMBIO YOIN
            If zClsModifInternaCU.yoin.Activo Then
                ' Each block below runs only when its switch is active and the design mask is in
                ' its list. It adds rows under a section looked up by code. The same field name is
                ' added several times with different format strings, so the user can pick a width.
                If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV OrElse _
                                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMDRV OrElse _
                                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMDRV OrElse _
                                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TSDDRV Then
                    ' The section is looked up after pruning, so these rows attach to whatever row
                    ' FindBycodSeccion(21) returns at this point.
                    Dim SeccionTotales As zDsConfiguracionDisenyo.SeccionRow = Me.ZDsConfiguracionDisenyo.Seccion.FindBycodSeccion(21)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Yoin_Codigo", SeccionTotales, "Codigo Yoin", "DocImpresionAux", ",256", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", True, 0, 0, " ", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Yoin_Puntos", SeccionTotales, "Puntos Yoin", "DocImpresionAux", ",3:0", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(###)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Yoin_Puntos", SeccionTotales, "Puntos Yoin", "DocImpresionAux", ",4:0", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(####)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Yoin_Puntos", SeccionTotales, "Puntos Yoin", "DocImpresionAux", ",5:0", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(#####)", 0)
                End If
            End If
            'CAMBIO YOIN FIN
            If zClsModifInternaCU.GenerarJWTValviro.Activo Then
                ' This block applies only to the TIBDRV mask and adds one field with a ",1024"
                ' format string.
                If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV Then
                    Dim SeccionCabecera As zDsConfiguracionDisenyo.SeccionRow = Me.ZDsConfiguracionDisenyo.Seccion.FindBycodSeccion(21)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("JWTImpresion", SeccionCabecera, "JWT", "DocImpresionAux", ",1024", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", True, 0, 0, " ", 0)
                End If
            End If

            ' This block adds two fields in three widths each. Their captions come from
            ' Traducs.Traduc, so they follow the current language.
            If zClsModifInternaCU.TasaFormaDePagoMarruecosCU.Activo Then
                If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV OrElse _
                    Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV Then
                    Dim SeccionCabecera As zDsConfiguracionDisenyo.SeccionRow = Me.ZDsConfiguracionDisenyo.Seccion.FindBycodSeccion(21)
                    Dim txtTotal As String = Traducs.Traduc(15991)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Con_Propina", SeccionCabecera, txtTotal, "Documentos_Cabecera", ",7:0.00", False, False, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(####.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Con_Propina", SeccionCabecera, txtTotal, "Documentos_Cabecera", ",8:0.00", False, False, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(#####.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Con_Propina", SeccionCabecera, txtTotal, "Documentos_Cabecera", ",9:0.00", False, False, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(######.##)", 0)
                    Dim txtPropina As String = Traducs.Traduc(12669)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Propina", SeccionCabecera, txtPropina, "Documentos_Cabecera", ",5:0.00", False, False, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(##.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Propina", SeccionCabecera, txtPropina, "Documentos_Cabecera", ",6:0.00", False, False, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(###.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Propina", SeccionCabecera, txtPropina, "Documentos_Cabecera", ",7:0.00", False, False, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(####.##)", 0)
                End If


            End If

            ' Some of these rows pass a 2 and a second translated text where the other blocks pass
            ' 0 and " ". Their last text argument is "" instead of a pattern in brackets.
            If zClsModifInternaCU.DivisasGibraltar.Activo Then
                If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV OrElse _
                    Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMDRV OrElse _
                    Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMDRV OrElse _
                    Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TMESPEC OrElse _
                    Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMMAT OrElse _
                    Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMMAT Then
                    Dim SeccionTotales As zDsConfiguracionDisenyo.SeccionRow = Me.ZDsConfiguracionDisenyo.Seccion.FindBycodSeccion(21)
                    Dim txtTotal As String = Traducs.Traduc(16199)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Documento_Divisas_Gibraltar", SeccionTotales, txtTotal, "Documentos_Cabecera", ",7:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(####.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Documento_Divisas_Gibraltar", SeccionTotales, txtTotal, "Documentos_Cabecera", ",8:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(#####.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Documento_Divisas_Gibraltar", SeccionTotales, txtTotal, "Documentos_Cabecera", ",9:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(######.##)", 0)

                    Dim txtTotalEntregado As String = Traducs.Traduc(16200)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Entregado_Divisas_Gibraltar", SeccionTotales, txtTotalEntregado, "Documentos_Cabecera", ",6:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(###.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Entregado_Divisas_Gibraltar", SeccionTotales, txtTotalEntregado, "Documentos_Cabecera", ",7:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(####.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Entregado_Divisas_Gibraltar", SeccionTotales, txtTotalEntregado, "Documentos_Cabecera", ",8:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(#####.##)", 0)

                    Dim txtTotalEntregadoAux As String = Traducs.Traduc(16201)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Entregado_Divisas_Gibraltar", SeccionTotales, txtTotalEntregadoAux, "Documentos_Cabecera", ",18:0.00", True, False, False, False, False, False, False, 2, Traducs.Traduc(16196), 0, " ", 0, " ", False, 0, 0, "", 0)

                    Dim txtTotalAux As String = Traducs.Traduc(16202)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Total_Documento_Divisas_Gibraltar", SeccionTotales, txtTotalAux, "Documentos_Cabecera", ",14:0.00", True, False, False, False, False, False, False, 2, Traducs.Traduc(16197), 0, " ", 0, " ", False, 0, 0, "", 0)

                    Dim txtCambio As String = "(GB) " + Traducs.Traduc(1722).ToUpper()
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Cambio_Divisas_Gibraltar", SeccionTotales, txtCambio, "Documentos_Cabecera", ",6:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(###.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Cambio_Divisas_Gibraltar", SeccionTotales, txtCambio, "Documentos_Cabecera", ",7:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(####.##)", 0)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Cambio_Divisas_Gibraltar", SeccionTotales, txtCambio, "Documentos_Cabecera", ",8:0.00", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(#####.##)", 0)


                    Dim txtMonedaAux As String = Traducs.Traduc(16203)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Cambio_Divisas_Gibraltar", SeccionTotales, txtMonedaAux, "Documentos_Cabecera", ",16:0.00", True, False, False, False, False, False, False, 2, Traducs.Traduc(16198), 0, " ", 0, " ", False, 0, 0, "", 0)
                End If
            End If
            ' This block adds a single row whose format string is "84". It has no leading comma,
            ' unlike the other blocks.
            If zClsModifInternaCU.CampoLargoImpresion.Activo Then
                If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV OrElse _
                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMDRV OrElse _
                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMDRV OrElse _
                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TMESPEC OrElse _
                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMMAT OrElse _
                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMMAT Then
                    Dim SeccionTotales As zDsConfiguracionDisenyo.SeccionRow = Me.ZDsConfiguracionDisenyo.Seccion.FindBycodSeccion(21)
                    Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow("Referencia_Visa", SeccionTotales, "Campo Largo", "Documentos_Cabecera", "84", True, False, False, False, False, False, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(84)", 0)
                End If
            End If

            ' This block uses section code 1 rather than 21 and adds rows only for the four masks
            ' listed.
            If zClsModifInternaCU.ImpresionSegundoDocumento.Activo Then

                If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV OrElse _
                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMDRV OrElse _
                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TMESPEC OrElse _
                   Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMMAT Then
                    Dim SeccionTotales As zDsConfiguracionDisenyo.SeccionRow = Me.ZDsConfiguracionDisenyo.Seccion.FindBycodSeccion(1)

                    ' Adds four numbered comment fields, each in four sizes (10, 20, 30 and 50),
                    ' so 16 rows in all.
                    For i As Int32 = 1 To 4
                        '10
                        Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow(String.Format("Coment_Seg_Imp_{0}", i), SeccionTotales, String.Format("Comentario Segunda Impresión {0}", i), "DocImpresionAux", "10", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(10)", 0)
                        '20
                        Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow(String.Format("Coment_Seg_Imp_{0}", i), SeccionTotales, String.Format("Comentario Segunda Impresión {0}", i), "DocImpresionAux", "20", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(20)", 0)
                        '30
                        Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow(String.Format("Coment_Seg_Imp_{0}", i), SeccionTotales, String.Format("Comentario Segunda Impresión {0}", i), "DocImpresionAux", "30", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(30)", 0)
                        '50
                        Me.ZDsConfiguracionDisenyo.CamposAsociados.AddCamposAsociadosRow(String.Format("Coment_Seg_Imp_{0}", i), SeccionTotales, String.Format("Comentario Segunda Impresión {0}", i), "DocImpresionAux", "50", True, True, True, True, True, True, False, 0, " ", 0, " ", 0, " ", False, 0, 0, "(50)", 0)
                    Next
                End If
            End If

            ' Runs after the extra rows are added, so those rows are named the same way as the
            ' rows read from file. The format text is appended to every name. For example, a name
            ' "Total" with format text "(####.##)" becomes "Total (####.##)".
            For Each filaCampo As zDsConfiguracionDisenyo.CamposAsociadosRow In Me.ZDsConfiguracionDisenyo.CamposAsociados.Select
                ' Any failure while building one row's name is swallowed, so that row keeps its
                ' old name and the loop continues with the next row.
                Try
                    If filaCampo.CodTraduc > 0 Then
                        filaCampo.NombreCampoAsociado = TraducIVA(filaCampo.CodTraduc) & " " & filaCampo.CadenaFormato
                    Else
                        ' With no translation code, the name stored in the file is kept and the
                        ' format text is appended to it.
                        filaCampo.NombreCampoAsociado &= " " & filaCampo.CadenaFormato
                    End If
                Catch ex As Exception

                End Try
                If filaCampo.CodTraducResultado1 > 0 Then
                    filaCampo.Resultado1 = Traducs.Traduc(filaCampo.CodTraducResultado1)
                End If
            Next filaCampo
            ' Commits the null defaults, the renames and the deletions. After this, the pruned
            ' sections are gone from the table, not just marked as deleted.
            Me.ZDsConfiguracionDisenyo.Seccion.AcceptChanges()
            Me.ZDsConfiguracionDisenyo.CamposAsociados.AcceptChanges()
            ' The section view is resolved before m_Cargado is set, so the CodSeccion setter
            ' cannot trigger it during the load.
            Me.RealizarCambioSeccion()
            Me.m_Cargado = True
        End If
    End Sub

    ''' <summary>
    ''' Only read during CargarCDSActual and RealizarCambioSeccion, so set it before the form loads.
    ''' </summary>
    Public Property MascaraNombreDisenyo() As zModImpresionDeclaracions.enumMascaraNombreDisenyo
        Get
            Return Me.m_MascaraNombreDisenyo
        End Get
        Set(ByVal value As zModImpresionDeclaracions.enumMascaraNombreDisenyo)
            Me.m_MascaraNombreDisenyo = value
        End Set
    End Property
    ''' <summary>
    ''' When the value changes on a loaded form, the view is refreshed right away. Before loading,
    ''' the value is only stored and is used by the load.
    ''' </summary>
    Public Property CodSeccion() As Integer
        Get
            Return Me.m_CodSeccion
        End Get
        Set(ByVal Value As Integer)
            If Me.m_CodSeccion <> Value Then
                Me.m_CodSeccion = Value
                If Me.m_Cargado Then
                    Me.RealizarCambioSeccion()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' When True, ButtonInsertar closes the form after raising InsertarCampo. Otherwise the picker
    ''' stays open for more insertions.
    ''' </summary>
    Public Property CierreDirectoEnEleccion() As Boolean
        Get
            Return Me.m_CierreDirectoEnEleccion
        End Get
        Set(ByVal value As Boolean)
            Me.m_CierreDirectoEnEleccion = value
        End Set
    End Property
    ''' <summary>
    ''' Hides instead of closing. The instance keeps its loaded data and m_Cargado, so showing it
    ''' again does not reload.
    ''' </summary>
    Private Sub ButtonSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSalir.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Loads here only if RecargarCDS has not already loaded the file. A caller that preloads skips
    ''' this step.
    ''' </summary>
    Private Sub FormCampoAsociado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Si hemos llamado Desde Formulario de Disenyo hay que cargar el CDS
        If Not Me.m_Cargado Then
            Me.CargarCDSActual()
        End If
    End Sub
    ''' <summary>
    ''' Resolves m_CodSeccion to a section that has fields, filters the section combo to fit it, and
    ''' moves the combo to that section. It exits silently when the section table is empty.
    ''' </summary>
    Public Sub RealizarCambioSeccion()
        Dim RowSeccion As zDsConfiguracionDisenyo.SeccionRow = Me.ZDsConfiguracionDisenyo.Seccion.FindBycodSeccion(Me.m_CodSeccion)
        ' An unknown code falls back to the first section row. On an empty table, Seccion(0)
        ' throws, and the method returns without touching the filters.
        If RowSeccion Is Nothing Then
            Try
                RowSeccion = Me.ZDsConfiguracionDisenyo.Seccion(0)
                Me.m_CodSeccion = RowSeccion.codSeccion
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        ' A section that points to another section through SeccionCamposAsociados shows that
        ' section's fields instead. Otherwise, a section of Tipo 50 or more is replaced by its
        ' first child, meaning the first row whose SeccionCabecera or SeccionPie is its code.
        If Not RowSeccion.IsSeccionCamposAsociadosNull AndAlso RowSeccion.SeccionCamposAsociados > 0 Then
            Dim RowSeccionCampos As zDsConfiguracionDisenyo.SeccionRow = Me.ZDsConfiguracionDisenyo.Seccion.FindBycodSeccion(RowSeccion.SeccionCamposAsociados)
            If Not RowSeccionCampos Is Nothing Then
                RowSeccion = RowSeccionCampos
                Me.m_CodSeccion = RowSeccion.codSeccion
            End If
        ElseIf RowSeccion.Tipo >= 50 Then
            'Si el tipo es mayor que 50, buscamos sus hijos
            Dim DrHijos() As DataRow = Me.ZDsConfiguracionDisenyo.Seccion.Select(String.Format("SeccionCabecera = '{0}' OR SeccionPie = '{0}'", RowSeccion.codSeccion))
            ' With no children, the parent stays selected.
            If DrHijos.Length > 0 Then
                RowSeccion = DrHijos(0)
                Me.m_CodSeccion = RowSeccion.codSeccion
            End If
        End If
        'Filtro del combo
        If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCDRV Or Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT Then
            ' For COCDRV and COCMAT, the filter lists types below 5 and adds more types based on
            ' the resolved section. For example, Tipo 5 with code 17 adds "Tipo ='7'", types below
            ' 5, and sections 17 and 12 of type 5.
            Dim ElementosCombo As String = "Tipo < '5'"
            ' Only Tipo 5 and 6 reach this branch. Codes 17 and 18 each also bring one fixed
            ' partner section of the same type.
            If RowSeccion.Tipo > 4 And RowSeccion.Tipo < 7 Then
                ElementosCombo &= " OR Tipo ='7'"
                If RowSeccion.codSeccion = 17 Then
                    ElementosCombo &= String.Format(" OR Tipo < '{0}' OR (Tipo = '{0}' AND (codSeccion = '{1}' OR codSeccion = '12'))", RowSeccion.Tipo, RowSeccion.codSeccion)
                ElseIf RowSeccion.codSeccion = 18 Then
                    ElementosCombo &= String.Format(" OR Tipo < '{0}' OR (Tipo = '{0}' AND (codSeccion = '{1}' OR codSeccion = '14'))", RowSeccion.Tipo, RowSeccion.codSeccion)
                Else
                    ElementosCombo &= String.Format(" OR Tipo < '{0}' OR (Tipo = '{0}' AND codSeccion = '{1}')", RowSeccion.Tipo, RowSeccion.codSeccion)
                End If
            ElseIf RowSeccion.Tipo = 7 Or RowSeccion.codSeccion = 32 Then
                ElementosCombo &= " OR Tipo = '7'"
            End If
            ' The combo's position is found after filtering. If the resolved section is filtered
            ' out, Find returns -1.
            Me.SeccionBindingSource.Filter = ElementosCombo
            Me.SeccionBindingSource.Position = Me.SeccionBindingSource.Find("codSeccion", Me.m_CodSeccion)
        Else
            ' For all other masks, the combo shows sections below Tipo 50 that do not redirect
            ' elsewhere. For example, Tipo 6 with code 9 shows every type below 6 plus only
            ' section 9 among type 6.
            Me.SeccionBindingSource.Filter = String.Format("Tipo < '50' AND (SeccionCamposAsociados =0 OR SeccionCamposAsociados =codseccion) AND (Tipo < '5' OR Tipo < '{0}' OR (Tipo = '{0}' AND codSeccion = '{1}'))", RowSeccion.Tipo, RowSeccion.codSeccion)
            Me.SeccionBindingSource.Position = Me.SeccionBindingSource.Find("codSeccion", Me.m_CodSeccion)
        End If
        ' After the filter changes, the grid is scrolled to its last row.
        Me.CamposAsociadosUltraGrid.ActiveRowScrollRegion.Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.Bottom)

    End Sub
    ''' <summary>
    ''' Marks Alt+F4 as handled in this form's KeyDown event.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt And e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Requires exactly one selected grid row. The panel itself is built from the binding source's
    ''' current row.
    ''' </summary>
    Private Sub ButtonInsertar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInsertar.Click
        If Me.CamposAsociadosUltraGrid.Selected.Rows.Count = 1 Then
            'Vamos s crear el panel
            Dim NuevoPanel As PanelResize
            Try
                ' Any failure while converting the row shows an error message and stops before the
                ' event is raised.
                NuevoPanel = DrToPanel(CType(CType(Me.CamposAsociadosBindingSource.Current, DataRowView).Row, zDsConfiguracionDisenyo.CamposAsociadosRow))
                ' Clearing the selection means the next insertion needs a new selection.
                Me.CamposAsociadosUltraGrid.Selected.Rows.Clear()
            Catch ex As Exception
                zInterCU.MessageBoxOk(Traduc(10890), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End Try
            ' Subscribers receive the panel and decide where to place it. The form does not keep a
            ' reference to it.
            RaiseEvent InsertarCampo(NuevoPanel)
            'Salir directamente si el parámetro corresponde
            If Me.m_CierreDirectoEnEleccion Then
                Me.Close()
            End If
        Else
            zInterCU.MessageBoxOk(Traduc(10895), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
        End If
    End Sub
    ''' <summary>
    ''' Builds a placeholder panel whose text is exactly as long as the field's formatted width. The
    ''' panel carries the source row, so the field can be looked up later.
    ''' </summary>
    Private Function DrToPanel(ByVal fila As zDsConfiguracionDisenyo.CamposAsociadosRow) As PanelResize
        Dim NuevoPanel As New PanelResize
        ' Null conditions on the row are set to 0. This writes into the dataset row itself, not
        ' into a copy.
        If fila.IsCondicion1Null Then fila.Condicion1 = 0
        If fila.IsCondicion2Null Then fila.Condicion2 = 0
        If fila.IsCondicion3Null Then fila.Condicion3 = 0
        ' The text is padded with W or truncated to the width. For example, "@Total" (6
        ' characters) becomes "@TotalWWW" for a width of 9, or "@Tot" for a width of 4.
        Dim Cadena As String = "@" & fila.NombreCampoAsociado
        Dim Tamanyo As String = fila.StrFormato
        ' The width comes from StrFormato through Formateador.CaracteresFormato.
        Dim NumCaracteresFormato As Integer = zModImpresionDeclaracions.Formateador.CaracteresFormato(Tamanyo)
        If Cadena.Length < NumCaracteresFormato Then
            NuevoPanel.zTexto = Cadena & New String("W"c, NumCaracteresFormato - Cadena.Length)
        Else
            NuevoPanel.zTexto = Cadena.Substring(0, NumCaracteresFormato)
        End If
        ' TipoMultiline is stored as a number on the row and cast to the enum here without any
        ' range check.
        Dim TipoMultiline As zModImpresionDeclaracions.enumTipoMultiline = CType(fila.TipoMultiline, zModImpresionDeclaracions.enumTipoMultiline)
        NuevoPanel.zNombreCampoAsociado = fila.NombreCampoAsociado
        ' Numeric formats are right-aligned. Other formats keep the panel's default alignment.
        If zModImpresionDeclaracions.Formateador.EsNumerico(Tamanyo) Then
            NuevoPanel.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
        End If
        NuevoPanel.zColorFuente = Color.Black
        NuevoPanel.zColorFondo = Color.White
        NuevoPanel.CampoAsociado = fila
        NuevoPanel.zTipoMultiline = TipoMultiline
        ' Barcode-only fields get a barcode with text turned off. All other fields keep the
        ' barcode text on.
        NuevoPanel.zCodBarras = New PropiedadesCodBarras With {.TextoHabilitado = Not fila.SoloCodigoBarras}
        Return NuevoPanel
    End Function

    ''' <summary>
    ''' Traduce Textos relativos al IVA
    ''' </summary>
    Private Shared Function TraducIVA(ByVal CodTraduc As Int32) As String
        ' Returns the translated caption for a field. Some codes are rebuilt around
        ' Traducs_SQL.CadenaIva with a trailing digit, and any failure returns an empty string.
        Try
            If CodTraduc = 12431 OrElse _
            CodTraduc = 12430 OrElse _
            CodTraduc = 12432 OrElse _
            CodTraduc = 12429 OrElse _
            CodTraduc = 12433 Then
                ' This adds a digit from 1 to 5: (12429 + 2) Mod 10 = 1, and so on up to (12433 +
                ' 2) Mod 10 = 5.
                Return "% " & Traducs_SQL.CadenaIva & ((CodTraduc + 2) Mod 10).ToString
            ElseIf CodTraduc = 12683 OrElse _
                   CodTraduc = 12684 OrElse _
                   CodTraduc = 12676 OrElse _
                   CodTraduc = 12677 OrElse _
                   CodTraduc = 12678 OrElse _
                   CodTraduc = 12679 OrElse _
                   CodTraduc = 12680 OrElse _
                   CodTraduc = 12681 OrElse _
                   CodTraduc = 12682 OrElse _
                   CodTraduc = 12673 OrElse _
                   CodTraduc = 12674 OrElse _
                   CodTraduc = 12675 OrElse _
                   CodTraduc = 10947 OrElse _
                   CodTraduc = 12505 OrElse _
                   CodTraduc = 12880 OrElse _
                   CodTraduc = 43 Then
                ' These translations are format strings. Their {0} placeholder is filled with
                ' CadenaIva.
                Return String.Format(Traduc(CodTraduc), Traducs_SQL.CadenaIva)
            ElseIf CodTraduc > 12874 AndAlso CodTraduc < 12880 Then
                ' Covers codes 12875 to 12879, which become digits 1 to 5. For example, (12875 -
                ' 4) Mod 10 = 1 and (12879 - 4) Mod 10 = 5.
                Return Traduc(13046) & " " & Traducs_SQL.CadenaIva & ((CodTraduc - 4) Mod 10).ToString
            ElseIf CodTraduc = 3542 Then
                Return "% " & Traducs_SQL.CadenaIva
            Else
                ' Every other code is a plain translation.
                Return Traduc(CodTraduc)
            End If
        Catch ex As Exception
            ' CargarCDSActual then writes this empty result plus the format text as the field
            ' name.
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Overridable, but it is called from the constructor, so an override runs before the derived
    ''' class's own constructor body.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        Me.Text = Traduc(10865)
        ' The name column header reuses the window title, so both show the same translated text.
        Dim ColumnaCabeceraNombre As Infragistics.Win.UltraWinGrid.ColumnHeader = Me.CamposAsociadosUltraGrid.DisplayLayout.Bands(0).Columns("NombreCampoAsociado").Header
        ColumnaCabeceraNombre.Caption = Me.Text
        Me.ButtonInsertar.Text = Traduc(3055)
        Me.ButtonSalir.Text = Traduc(608)
        Me.NombreSeccionLabel1.Text = Traduc(10866)
    End Sub

    Private Sub NombreSeccionLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NombreSeccionLabel1.DoubleClick

    End Sub
End Class
