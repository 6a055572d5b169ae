<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservasCalendarioForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Filtro53 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Filtro54 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Perfil")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralDataPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DefaultProfileMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DefaultProfileSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DefaultProfileLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PerfilPorDefecto = New CapaUtil.TellaNoEditorNumerico()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReservasDataSet = New CapaDatos.DsReservasCalendario()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Domingo = New CapaUtil.TellaNoEditorCheck()
        Me.Sabado = New CapaUtil.TellaNoEditorCheck()
        Me.Viernes = New CapaUtil.TellaNoEditorCheck()
        Me.Jueves = New CapaUtil.TellaNoEditorCheck()
        Me.Miercoles = New CapaUtil.TellaNoEditorCheck()
        Me.Martes = New CapaUtil.TellaNoEditorCheck()
        Me.Lunes = New CapaUtil.TellaNoEditorCheck()
        Me.DateLookupButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProfileSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ProfileLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ProfileEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CreateLinesButton = New CapaUtil.TellaNoBotonMto()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Calendar = New CapaUtil.TellaNoCalendario()
        Me.Grid_Lineas = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralDataPage.SuspendLayout()
        CType(Me.PerfilPorDefecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProfileEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'GeneralDataPage
        '
        Me.GeneralDataPage.Controls.Add(Me.DefaultProfileMaintenanceButton)
        Me.GeneralDataPage.Controls.Add(Me.Label2)
        Me.GeneralDataPage.Controls.Add(Me.DefaultProfileSearchButton)
        Me.GeneralDataPage.Controls.Add(Me.DefaultProfileLabel)
        Me.GeneralDataPage.Controls.Add(Me.PerfilPorDefecto)
        Me.GeneralDataPage.Controls.Add(Me.GroupBox1)
        Me.GeneralDataPage.Controls.Add(Me.Calendar)
        Me.GeneralDataPage.Controls.Add(Me.Grid_Lineas)
        Me.GeneralDataPage.Controls.Add(Me.Codigo)
        Me.GeneralDataPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralDataPage.Name = "UltraTabPageControl1"
        Me.GeneralDataPage.Size = New System.Drawing.Size(970, 613)
        '
        'DefaultProfileMaintenanceButton
        '
        Me.DefaultProfileMaintenanceButton.CausesValidation = False
        Me.DefaultProfileMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.DefaultProfileMaintenanceButton.Cfg02_FormMto = Nothing
        Me.DefaultProfileMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultProfileMaintenanceButton.Location = New System.Drawing.Point(385, 36)
        Me.DefaultProfileMaintenanceButton.Name = "MtoPerfilDefecto"
        Me.DefaultProfileMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.DefaultProfileMaintenanceButton.TabIndex = 472
        Me.DefaultProfileMaintenanceButton.TabStop = False
        Me.DefaultProfileMaintenanceButton.Text = ">>"
        Me.DefaultProfileMaintenanceButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(137, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 15)
        Me.Label2.TabIndex = 471
        Me.Label2.Text = "Código Perfil x Defecto"
        '
        'DefaultProfileSearchButton
        '
        Me.DefaultProfileSearchButton.CausesValidation = False
        Me.DefaultProfileSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DefaultProfileSearchButton.Cfg02_TablaSQL = Nothing
        Me.DefaultProfileSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DefaultProfileSearchButton.Cfg04_WhereSQL = ""
        Me.DefaultProfileSearchButton.Cfg05_OrderBySQL = ""
        Me.DefaultProfileSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DefaultProfileSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultProfileSearchButton.Location = New System.Drawing.Point(344, 36)
        Me.DefaultProfileSearchButton.Name = "BuscarPerfilDefecto"
        Me.DefaultProfileSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.DefaultProfileSearchButton.TabIndex = 470
        Me.DefaultProfileSearchButton.TabStop = False
        Me.DefaultProfileSearchButton.Text = "..."
        Me.DefaultProfileSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DefaultProfileSearchButton.UseVisualStyleBackColor = True
        '
        'DefaultProfileLabel
        '
        Me.DefaultProfileLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DefaultProfileLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefaultProfileLabel.Cfg01_ControlEnlace = Nothing
        Me.DefaultProfileLabel.cfg02_TablaLectura = Nothing
        Me.DefaultProfileLabel.cfg03_ColumnaLectura = Nothing
        Me.DefaultProfileLabel.cfg04_ColumnaMostrar = Nothing
        Me.DefaultProfileLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultProfileLabel.Location = New System.Drawing.Point(426, 36)
        Me.DefaultProfileLabel.Name = "LblPerfilDefecto"
        Me.DefaultProfileLabel.Size = New System.Drawing.Size(381, 20)
        Me.DefaultProfileLabel.TabIndex = 469
        Me.DefaultProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DefaultProfileLabel.UseMnemonic = False
        '
        'PerfilPorDefecto
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 8.0!
        Me.PerfilPorDefecto.Appearance = Appearance1
        Me.PerfilPorDefecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "PerfilPorDefecto", True))
        Me.PerfilPorDefecto.Location = New System.Drawing.Point(287, 35)
        Me.PerfilPorDefecto.Name = "PerfilPorDefecto"
        Me.PerfilPorDefecto.Size = New System.Drawing.Size(51, 21)
        Me.PerfilPorDefecto.TabIndex = 468
        Me.PerfilPorDefecto.Value = 0
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "ReservasCalendario_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.ReservasDataSet
        '
        'ReservasDataSet
        '
        Me.ReservasDataSet.DataSetName = "DsReservasCalendario"
        Me.ReservasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Domingo)
        Me.GroupBox1.Controls.Add(Me.Sabado)
        Me.GroupBox1.Controls.Add(Me.Viernes)
        Me.GroupBox1.Controls.Add(Me.Jueves)
        Me.GroupBox1.Controls.Add(Me.Miercoles)
        Me.GroupBox1.Controls.Add(Me.Martes)
        Me.GroupBox1.Controls.Add(Me.Lunes)
        Me.GroupBox1.Controls.Add(Me.DateLookupButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ProfileSearchButton)
        Me.GroupBox1.Controls.Add(Me.ProfileLabel)
        Me.GroupBox1.Controls.Add(Me.ProfileEditor)
        Me.GroupBox1.Controls.Add(Me.CreateLinesButton)
        Me.GroupBox1.Controls.Add(Me.EndDateEditor)
        Me.GroupBox1.Controls.Add(Me.StartDateEditor)
        Me.GroupBox1.Controls.Add(Me.DescripcionLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(500, 390)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(462, 202)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Utilidades"
        '
        'Domingo
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Domingo.Appearance = Appearance2
        Me.Domingo.BackColor = System.Drawing.Color.Transparent
        Me.Domingo.BitAsociado = 0
        Me.Domingo.BloquearEdicion = False
        Me.Domingo.Location = New System.Drawing.Point(171, 147)
        Me.Domingo.Name = "Domingo"
        Me.Domingo.Size = New System.Drawing.Size(88, 18)
        Me.Domingo.TabIndex = 476
        Me.Domingo.Text = "Domingo"
        '
        'Sabado
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Sabado.Appearance = Appearance3
        Me.Sabado.BackColor = System.Drawing.Color.Transparent
        Me.Sabado.BitAsociado = 0
        Me.Sabado.BloquearEdicion = False
        Me.Sabado.Location = New System.Drawing.Point(171, 123)
        Me.Sabado.Name = "Sabado"
        Me.Sabado.Size = New System.Drawing.Size(88, 18)
        Me.Sabado.TabIndex = 475
        Me.Sabado.Text = "Sábado"
        '
        'Viernes
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Viernes.Appearance = Appearance4
        Me.Viernes.BackColor = System.Drawing.Color.Transparent
        Me.Viernes.BitAsociado = 0
        Me.Viernes.BloquearEdicion = False
        Me.Viernes.Location = New System.Drawing.Point(171, 99)
        Me.Viernes.Name = "Viernes"
        Me.Viernes.Size = New System.Drawing.Size(88, 18)
        Me.Viernes.TabIndex = 474
        Me.Viernes.Text = "Viernes"
        '
        'Jueves
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.Jueves.Appearance = Appearance15
        Me.Jueves.BackColor = System.Drawing.Color.Transparent
        Me.Jueves.BitAsociado = 0
        Me.Jueves.BloquearEdicion = False
        Me.Jueves.Location = New System.Drawing.Point(29, 171)
        Me.Jueves.Name = "Jueves"
        Me.Jueves.Size = New System.Drawing.Size(88, 18)
        Me.Jueves.TabIndex = 473
        Me.Jueves.Text = "Jueves"
        '
        'Miercoles
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Miercoles.Appearance = Appearance5
        Me.Miercoles.BackColor = System.Drawing.Color.Transparent
        Me.Miercoles.BitAsociado = 0
        Me.Miercoles.BloquearEdicion = False
        Me.Miercoles.Location = New System.Drawing.Point(29, 147)
        Me.Miercoles.Name = "Miercoles"
        Me.Miercoles.Size = New System.Drawing.Size(88, 18)
        Me.Miercoles.TabIndex = 472
        Me.Miercoles.Text = "Miercoles"
        '
        'Martes
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.Martes.Appearance = Appearance6
        Me.Martes.BackColor = System.Drawing.Color.Transparent
        Me.Martes.BitAsociado = 0
        Me.Martes.BloquearEdicion = False
        Me.Martes.Location = New System.Drawing.Point(29, 123)
        Me.Martes.Name = "Martes"
        Me.Martes.Size = New System.Drawing.Size(88, 18)
        Me.Martes.TabIndex = 471
        Me.Martes.Text = "Martes"
        '
        'Lunes
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Lunes.Appearance = Appearance7
        Me.Lunes.BackColor = System.Drawing.Color.Transparent
        Me.Lunes.BitAsociado = 0
        Me.Lunes.BloquearEdicion = False
        Me.Lunes.Location = New System.Drawing.Point(29, 99)
        Me.Lunes.Name = "Lunes"
        Me.Lunes.Size = New System.Drawing.Size(88, 18)
        Me.Lunes.TabIndex = 470
        Me.Lunes.Text = "Lunes"
        '
        'DateLookupButton
        '
        Me.DateLookupButton.CausesValidation = False
        Me.DateLookupButton.Cfg01_ControlEnlace = Nothing
        Me.DateLookupButton.Cfg02_TablaSQL = Nothing
        Me.DateLookupButton.Cfg03_ColumnasSQL = "*"
        Me.DateLookupButton.Cfg04_WhereSQL = ""
        Me.DateLookupButton.Cfg05_OrderBySQL = ""
        Me.DateLookupButton.Cfg06_Enlazado_A_Clave = False
        Me.DateLookupButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLookupButton.Image = My.Resources.Resources.ImageResource15
        Me.DateLookupButton.Location = New System.Drawing.Point(428, 22)
        Me.DateLookupButton.Name = "TellaNoBotonBuscador1"
        Me.DateLookupButton.Size = New System.Drawing.Size(22, 22)
        Me.DateLookupButton.TabIndex = 469
        Me.DateLookupButton.TabStop = False
        Me.DateLookupButton.UseVisualStyleBackColor = True
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Image = My.Resources.Resources.ImageResource15
        Me.CodigoBuscar.Location = New System.Drawing.Point(212, 22)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(22, 22)
        Me.CodigoBuscar.TabIndex = 468
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 15)
        Me.Label1.TabIndex = 467
        Me.Label1.Text = "Código Perfil"
        '
        'ProfileSearchButton
        '
        Me.ProfileSearchButton.CausesValidation = False
        Me.ProfileSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ProfileSearchButton.Cfg02_TablaSQL = Nothing
        Me.ProfileSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ProfileSearchButton.Cfg04_WhereSQL = ""
        Me.ProfileSearchButton.Cfg05_OrderBySQL = ""
        Me.ProfileSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ProfileSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileSearchButton.Location = New System.Drawing.Point(171, 64)
        Me.ProfileSearchButton.Name = "BuscarPerfil"
        Me.ProfileSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.ProfileSearchButton.TabIndex = 466
        Me.ProfileSearchButton.TabStop = False
        Me.ProfileSearchButton.Text = "..."
        Me.ProfileSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProfileSearchButton.UseVisualStyleBackColor = True
        '
        'ProfileLabel
        '
        Me.ProfileLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileLabel.Cfg01_ControlEnlace = Nothing
        Me.ProfileLabel.cfg02_TablaLectura = Nothing
        Me.ProfileLabel.cfg03_ColumnaLectura = Nothing
        Me.ProfileLabel.cfg04_ColumnaMostrar = Nothing
        Me.ProfileLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileLabel.Location = New System.Drawing.Point(212, 64)
        Me.ProfileLabel.Name = "LblPerfil"
        Me.ProfileLabel.Size = New System.Drawing.Size(238, 20)
        Me.ProfileLabel.TabIndex = 465
        Me.ProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProfileLabel.UseMnemonic = False
        '
        'ProfileEditor
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.FontData.BoldAsString = "False"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 8.0!
        Me.ProfileEditor.Appearance = Appearance20
        Me.ProfileEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileEditor.Location = New System.Drawing.Point(114, 63)
        Me.ProfileEditor.Name = "Perfil"
        Me.ProfileEditor.Size = New System.Drawing.Size(51, 21)
        Me.ProfileEditor.TabIndex = 464
        Me.ProfileEditor.Value = 0
        '
        'CreateLinesButton
        '
        Me.CreateLinesButton.CausesValidation = False
        Me.CreateLinesButton.Cfg01_ControlEnlace = Nothing
        Me.CreateLinesButton.Cfg02_FormMto = Nothing
        Me.CreateLinesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateLinesButton.Location = New System.Drawing.Point(339, 140)
        Me.CreateLinesButton.Name = "CrearLineas"
        Me.CreateLinesButton.Size = New System.Drawing.Size(101, 26)
        Me.CreateLinesButton.TabIndex = 463
        Me.CreateLinesButton.TabStop = False
        Me.CreateLinesButton.Text = "Crear Líneas"
        Me.CreateLinesButton.UseVisualStyleBackColor = True
        '
        'EndDateEditor
        '
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance24
        Me.EndDateEditor.DataFilter = Filtro53
        Me.EndDateEditor.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(330, 22)
        Me.EndDateEditor.Name = "FechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(95, 22)
        Me.EndDateEditor.TabIndex = 82
        Me.EndDateEditor.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'StartDateEditor
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance21
        Me.StartDateEditor.DataFilter = Filtro54
        Me.StartDateEditor.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateEditor.Location = New System.Drawing.Point(114, 22)
        Me.StartDateEditor.Name = "FechaIni"
        Me.StartDateEditor.Size = New System.Drawing.Size(95, 22)
        Me.StartDateEditor.TabIndex = 81
        Me.StartDateEditor.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(242, 26)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(70, 15)
        Me.DescripcionLabel.TabIndex = 80
        Me.DescripcionLabel.Text = "Fecha Final"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(26, 26)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(77, 15)
        Me.CodigoLabel.TabIndex = 79
        Me.CodigoLabel.Text = "Fecha Inicial"
        '
        'Calendar
        '
        Me.Calendar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Calendar.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.Calendar.ColorCabecera = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Calendar.ColorDegradado1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Calendar.ColorDegradado2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Calendar.ColorDiaImpropio = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Calendar.ColorDiaPropio = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Calendar.ColorDiaSeleccionado = System.Drawing.Color.PaleTurquoise
        Me.Calendar.ColorPie = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Calendar.FontCabecera = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar.FontDias = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar.FontPie = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar.Location = New System.Drawing.Point(500, 76)
        Me.Calendar.Name = "Kalendario"
        Me.Calendar.Size = New System.Drawing.Size(462, 308)
        Me.Calendar.TabIndex = 86
        Me.Calendar.TamanyoBordeDiaHoy = 3
        Me.Calendar.TamanyoCabecera = 50
        Me.Calendar.TamanyoPie = 30
        Me.Calendar.Text = "TellaNoCalendario1"
        '
        'Grid_Lineas
        '
        Me.Grid_Lineas.ArribaAbajo = False
        Me.Grid_Lineas.AsignarLayoutEdicion = False
        Me.Grid_Lineas.AsignarLayoutLectura = False
        Me.Grid_Lineas.BloquearEdicion = False
        Me.Grid_Lineas.DataSource = Me.LinesBindingSource
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid_Lineas.DisplayLayout.Appearance = Appearance22
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.Grid_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.Grid_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.Grid_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.Grid_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid_Lineas.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Appearance14.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance14
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance17
        Me.Grid_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid_Lineas.Location = New System.Drawing.Point(11, 76)
        Me.Grid_Lineas.Name = "Grid_Lineas"
        Me.Grid_Lineas.Size = New System.Drawing.Size(473, 516)
        Me.Grid_Lineas.TabIndex = 85
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_ReservasCalendario_Lineas_ReservasCalendario_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1000, 3)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(64, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'MainTabs
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance18
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance19
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance23.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance23.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance23
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.GeneralDataPage)
        Me.MainTabs.Location = New System.Drawing.Point(9, 53)
        Me.MainTabs.Name = "utb_fastfood"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(974, 639)
        Me.MainTabs.TabIndex = 52
        UltraTab1.Key = "Datos_generales"
        UltraTab1.TabPage = Me.GeneralDataPage
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(970, 613)
        '
        'ReservasCalendarioForm
        '
        Me.ClientSize = New System.Drawing.Size(988, 704)
        Me.Name = "FormReservasCalendario"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralDataPage.ResumeLayout(False)
        Me.GeneralDataPage.PerformLayout()
        CType(Me.PerfilPorDefecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProfileEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralDataPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Grid_Lineas As CapaUtil.TellaNoGrid
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReservasDataSet As CapaDatos.DsReservasCalendario
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Calendar As CapaUtil.TellaNoCalendario
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents CreateLinesButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProfileSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ProfileLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ProfileEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DateLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Domingo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Sabado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Viernes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Jueves As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Miercoles As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Martes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Lunes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label2 As Label
    Friend WithEvents DefaultProfileSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DefaultProfileLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PerfilPorDefecto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DefaultProfileMaintenanceButton As CapaUtil.TellaNoBotonMto
End Class
