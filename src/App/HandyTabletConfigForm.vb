' Builds the full control tree of a two-tab settings editor and binds each editor to one row
' source, so values flow from DsConfigHandyTablet through DataBindingSource into the controls and
' back. A top panel holds the Terminal editor outside the tabs. The first tab holds nine rows,
' each pairing an IP_Handy text editor with a Camarero_Obligatorio numeric editor, a search button
' and a linked label. The second tab holds the G1_ printer, design, check and Salon settings. The
' method keeps a fixed frame: create every object, suspend layout and begin initialization, set
' properties parent by parent, then end initialization and resume layout in matching order.
Partial Class HandyTabletConfigForm
Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub BuildLayout()
        ' The DebuggerStepThrough attribute makes the debugger step over this whole method. The
        ' container is created first because the BindingSource constructor below receives it. That
        ' call registers the binding source with the container, so it is disposed together with
        ' the form's other components. Creating the binding source before this line would leave it
        ' without that owner.
        Me._components = New System.ComponentModel.Container
        ' Eleven Appearance objects are built as locals, and each is assigned to exactly one
        ' control or tab property further down. None is stored in a field, so afterwards they can
        ' only be reached through the property that holds them. The eight used by check editors
        ' are separate objects, so a colour change made through one editor's Appearance does not
        ' show on another.
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        ' The two tab objects are locals and become reachable only through MainTabControl.Tabs
        ' after the AddRange call near the end. In that call UltraTab1 is listed first, so it
        ' comes first in the tab row.
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        ' Every field is constructed in this block before any property is set, because later
        ' blocks cross-reference objects created further down the list. For example, the
        ' Camarero_Obligatorio9 binding uses DataBindingSource, and GroupBox1's Controls.Add uses
        ' TitleLabel. Setting a property on a field that has not been created yet would throw a
        ' NullReferenceException.
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Camarero_Obligatorio9 = New CapaUtil.TellaNoEditorNumerico
        ' The binding source's DataMember and DataSource are assigned later, inside its
        ' BeginInit/EndInit bracket. The source is therefore set up as one unit rather than after
        ' each separate assignment.
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        ' DsConfigHandyTablet is the single typed DataSet behind the form. Every binding below
        ' reaches it only through DataBindingSource, never directly, so all controls on both tabs
        ' and in the top panel show the same current row.
        Me.DsConfigHandyTablet = New CapaDatos.DsConfigHandyTablet
        Me.Camarero_Obligatorio8 = New CapaUtil.TellaNoEditorNumerico
        Me.Camarero_Obligatorio7 = New CapaUtil.TellaNoEditorNumerico
        Me.Camarero_Obligatorio6 = New CapaUtil.TellaNoEditorNumerico
        Me.Camarero_Obligatorio5 = New CapaUtil.TellaNoEditorNumerico
        Me.Camarero_Obligatorio4 = New CapaUtil.TellaNoEditorNumerico
        Me.Camarero_Obligatorio3 = New CapaUtil.TellaNoEditorNumerico
        Me.Camarero_Obligatorio2 = New CapaUtil.TellaNoEditorNumerico
        Me.Camarero_Obligatorio1 = New CapaUtil.TellaNoEditorNumerico
        Me.IP_Handy9 = New CapaUtil.TellaNoEditorTexto
        Me.IP_Handy8 = New CapaUtil.TellaNoEditorTexto
        Me.IP_Handy7 = New CapaUtil.TellaNoEditorTexto
        Me.IP_Handy6 = New CapaUtil.TellaNoEditorTexto
        Me.IP_Handy5 = New CapaUtil.TellaNoEditorTexto
        Me.IP_Handy4 = New CapaUtil.TellaNoEditorTexto
        Me.IP_Handy3 = New CapaUtil.TellaNoEditorTexto
        Me.IP_Handy2 = New CapaUtil.TellaNoEditorTexto
        Me.IP_Handy1 = New CapaUtil.TellaNoEditorTexto
        Me.LinkedLabel1 = New CapaUtil.TellaNoLabelAsociado
        Me.LinkedLabel2 = New CapaUtil.TellaNoLabelAsociado
        Me.LinkedLabel3 = New CapaUtil.TellaNoLabelAsociado
        Me.LinkedLabel4 = New CapaUtil.TellaNoLabelAsociado
        Me.LinkedLabel5 = New CapaUtil.TellaNoLabelAsociado
        Me.LinkedLabel6 = New CapaUtil.TellaNoLabelAsociado
        Me.LinkedLabel7 = New CapaUtil.TellaNoLabelAsociado
        Me.LinkedLabel8 = New CapaUtil.TellaNoLabelAsociado
        Me.LinkedLabel9 = New CapaUtil.TellaNoLabelAsociado
        Me.SearchButton2 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton3 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton4 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton5 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton6 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton7 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton8 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton9 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton1 = New CapaUtil.TellaNoBotonBuscador
        Me.Label3 = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.G1_Obligatorio_EntrarComensales = New CapaUtil.TellaNoEditorCheck
        Me.G1_Pago_Directo = New System.Windows.Forms.CheckBox
        Me.G1_Peticion_Comensales = New CapaUtil.TellaNoEditorCheck
        Me.G1_Edicion_Aut_FastFood = New CapaUtil.TellaNoEditorCheck
        Me.G1_Aplicar_Hora_Feliz = New CapaUtil.TellaNoEditorCheck
        Me.G1_Peticion_Cambio = New CapaUtil.TellaNoEditorCheck
        Me.G1_Edicion_Aut_Menu = New CapaUtil.TellaNoEditorCheck
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.G1_Salon5 = New CapaUtil.TellaNoEditorNumerico
        Me.G1_Salon4 = New CapaUtil.TellaNoEditorNumerico
        Me.G1_Salon3 = New CapaUtil.TellaNoEditorNumerico
        Me.G1_Salon2 = New CapaUtil.TellaNoEditorNumerico
        Me.G1_Salon1 = New CapaUtil.TellaNoEditorNumerico
        Me.LinkedLabel16 = New CapaUtil.TellaNoLabelAsociado
        Me.SearchButton16 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel17 = New CapaUtil.TellaNoLabelAsociado
        Me.SearchButton17 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel14 = New CapaUtil.TellaNoLabelAsociado
        Me.SearchButton14 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel15 = New CapaUtil.TellaNoLabelAsociado
        Me.SearchButton15 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel13 = New CapaUtil.TellaNoLabelAsociado
        Me.SearchButton13 = New CapaUtil.TellaNoBotonBuscador
        Me.SectionGroupBox2 = New System.Windows.Forms.GroupBox
        Me.G1_Diseno_Comprobante_TicMesa = New CapaUtil.TellaNoLabelAsociado
        Me.G1_Diseno_TicMesa = New CapaUtil.TellaNoLabelAsociado
        Me.G1_Impresora_Comprobante_TicMesa = New CapaUtil.TellaNoEditorNumerico
        Me.G1_Impresora_TicMesa = New CapaUtil.TellaNoEditorNumerico
        Me.G1_Ticket_Mesa = New CapaUtil.TellaNoEditorCheck
        Me.ClickButton6 = New CapaUtil.TellaNoBotonClick
        Me.ClickButton7 = New CapaUtil.TellaNoBotonClick
        Me.ClickButton1 = New CapaUtil.TellaNoBotonClick
        Me.ClickButton2 = New CapaUtil.TellaNoBotonClick
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SearchButton19 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel19 = New CapaUtil.TellaNoLabelAsociado
        Me.Label4 = New System.Windows.Forms.Label
        Me.SearchButton18 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel18 = New CapaUtil.TellaNoLabelAsociado
        Me.DescriptionLabel6 = New System.Windows.Forms.Label
        Me.SectionGroupBox1 = New System.Windows.Forms.GroupBox
        Me.G1_Diseno_Comprobante_TicBarra = New CapaUtil.TellaNoLabelAsociado
        Me.G1_Diseno_TicBarra = New CapaUtil.TellaNoLabelAsociado
        Me.G1_Impresora_Comprobante_TicBarra = New CapaUtil.TellaNoEditorNumerico
        Me.G1_Impresora_TicBarra = New CapaUtil.TellaNoEditorNumerico
        Me.G1_Ticket_Barra = New CapaUtil.TellaNoEditorCheck
        Me.ClickButton8 = New CapaUtil.TellaNoBotonClick
        Me.ClickButton5 = New CapaUtil.TellaNoBotonClick
        Me.ClickButton3 = New CapaUtil.TellaNoBotonClick
        Me.ClickButton4 = New CapaUtil.TellaNoBotonClick
        Me.SearchButton12 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel12 = New CapaUtil.TellaNoLabelAsociado
        Me.SearchButton11 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel11 = New CapaUtil.TellaNoLabelAsociado
        Me.DescriptionLabel2 = New System.Windows.Forms.Label
        Me.DescriptionLabel3 = New System.Windows.Forms.Label
        Me.DescriptionLabel4 = New System.Windows.Forms.Label
        Me.DescriptionLabel5 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.G1_Num_Perfil_DepArt = New CapaUtil.TellaNoEditorNumerico
        Me.SearchButton10 = New CapaUtil.TellaNoBotonBuscador
        Me.LinkedLabel10 = New CapaUtil.TellaNoLabelAsociado
        Me.DescriptionLabel1 = New System.Windows.Forms.Label
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.TerminalBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado
        ' PanelPpal is suspended first and resumed first at the end. Between those calls, adding
        ' Panel1 and MainTabControl and changing their child order does not trigger a layout pass
        ' at each step.
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        ' Every ISupportInitialize control, plus the binding source and the DataSet, enters
        ' initialization mode here before any of its properties is set. Each BeginInit is matched
        ' by an EndInit at the end of the method. The pairs must stay balanced if a control is
        ' added or removed.
        CType(Me.Camarero_Obligatorio9, System.ComponentModel.ISupportInitialize).BeginInit()
        ' The binding source enters initialization mode between two editors. At this point no
        ' property of any object has been set, so the position of this call among the BeginInit
        ' calls changes nothing. What counts is that it happens before DataMember and DataSource
        ' are assigned.
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigHandyTablet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy1, System.ComponentModel.ISupportInitialize).BeginInit()
        ' The second tab page and its boxes are suspended only after every first-tab editor has
        ' begun initialization. The suspends follow the creation list, and the matching resumes at
        ' the end run in the same sequence.
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.G1_Salon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1_Salon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1_Salon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1_Salon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1_Salon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionGroupBox2.SuspendLayout()
        CType(Me.G1_Impresora_Comprobante_TicMesa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1_Impresora_TicMesa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionGroupBox1.SuspendLayout()
        CType(Me.G1_Impresora_Comprobante_TicBarra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1_Impresora_TicBarra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.G1_Num_Perfil_DepArt, System.ComponentModel.ISupportInitialize).BeginInit()
        ' The tab control is both put into initialization mode and layout-suspended, so its three
        ' pages and its tab list are added as one batch. At the end its EndInit runs before its
        ' ResumeLayout.
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        ' The form itself is suspended last and resumed last, so no layout pass on the form runs
        ' until every child has been configured.
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        ' PanelPpal is given exactly the 956 by 656 size that the form's ClientSize receives at
        ' the end of the method.
        Me.PanelPpal.Size = New System.Drawing.Size(956, 656)
        ' Trace of the two calls: the first moves MainTabControl to index 0. The second moves
        ' Panel1 to index 0, which pushes MainTabControl to index 1. Panel1 ends up in front in
        ' z-order, and swapping the calls would reverse that. Panel1 spans y 41 to 99 and the tab
        ' control starts at y 105, so the order only shows if either is moved or resized into the
        ' other.
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        ' The first page starts at -10000, -10000, far off-screen, and so does the shared page.
        ' The second page starts at 1, 23 inside the tab control. The tab control places the page
        ' of whichever tab is selected, so these coordinates are only starting positions.
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        ' All three pages are 946 by 513, four pixels narrower and 26 shorter than the 950 by 539
        ' tab control. The difference leaves room for the tab row and the borders.
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(946, 513)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio9)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio8)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio7)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio6)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio5)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio4)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio3)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio2)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio1)
        Me.GroupBox1.Controls.Add(Me.IP_Handy9)
        Me.GroupBox1.Controls.Add(Me.IP_Handy8)
        Me.GroupBox1.Controls.Add(Me.IP_Handy7)
        Me.GroupBox1.Controls.Add(Me.IP_Handy6)
        Me.GroupBox1.Controls.Add(Me.IP_Handy5)
        Me.GroupBox1.Controls.Add(Me.IP_Handy4)
        Me.GroupBox1.Controls.Add(Me.IP_Handy3)
        Me.GroupBox1.Controls.Add(Me.IP_Handy2)
        Me.GroupBox1.Controls.Add(Me.IP_Handy1)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel1)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel2)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel3)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel4)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel5)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel6)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel7)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel8)
        Me.GroupBox1.Controls.Add(Me.LinkedLabel9)
        Me.GroupBox1.Controls.Add(Me.SearchButton2)
        Me.GroupBox1.Controls.Add(Me.SearchButton3)
        Me.GroupBox1.Controls.Add(Me.SearchButton4)
        Me.GroupBox1.Controls.Add(Me.SearchButton5)
        Me.GroupBox1.Controls.Add(Me.SearchButton6)
        Me.GroupBox1.Controls.Add(Me.SearchButton7)
        Me.GroupBox1.Controls.Add(Me.SearchButton8)
        Me.GroupBox1.Controls.Add(Me.SearchButton9)
        Me.GroupBox1.Controls.Add(Me.SearchButton1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TitleLabel)
        ' GroupBox1 uses Arial 9 bold, but every child added above sets its own Arial 11.25 bold.
        ' The box's font therefore affects only its own caption, and no caption Text is set on it
        ' here.
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(38, 20)
        Me.GroupBox1.Name = "GroupBox1"
        ' At 871 by 468 from 38, 20, the box ends at x 909 and y 488, inside the 946 by 513 page.
        ' The last row starts at y 404 and is 26 high, so it ends at 430 and leaves 38 pixels of
        ' box below it.
        Me.GroupBox1.Size = New System.Drawing.Size(871, 468)
        ' GroupBox1 has TabIndex 0 and TabStop False. As a container it passes focus on to its
        ' children, so keyboard order on the first tab is decided by the children's own indexes.
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Camarero_Obligatorio9
        '
        Me.Camarero_Obligatorio9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio9", True))
        Me.Camarero_Obligatorio9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Rows in this grid are spaced about 35 pixels apart: y 124, 159, 194, 228 or 229, 264,
        ' 299, 334, 369 and 404. Row 9 sits at 124 plus 8 times 35, which is 404. A tenth row
        ' would start at 439 and end at 465, just inside the box's height of 468.
        Me.Camarero_Obligatorio9.Location = New System.Drawing.Point(330, 404)
        Me.Camarero_Obligatorio9.Name = "Camarero_Obligatorio9"
        Me.Camarero_Obligatorio9.Size = New System.Drawing.Size(64, 26)
        ' All nine Camarero_Obligatorio editors and all nine IP_Handy editors share TabIndex 87.
        ' Tab among them is therefore not ordered by row. Ties are broken by order in GroupBox1's
        ' child collection, not by on-screen position. Changing any one of these eighteen indexes
        ' reshapes the order for the whole grid.
        Me.Camarero_Obligatorio9.TabIndex = 87
        ' Value starts as Nothing, so the editor shows no number until the binding supplies the
        ' current row's value. Every numeric editor in the form, on both tabs and in the top
        ' panel, gets the same initial Nothing.
        Me.Camarero_Obligatorio9.Value = Nothing
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "Config_HandyTablet"
        ' DataMember and DataSource are both assigned inside the binding source's
        ' BeginInit/EndInit bracket. The list that the controls see comes from the pair as it
        ' stands when that bracket closes at the end of the method.
        Me.DataBindingSource.DataSource = Me.DsConfigHandyTablet
        '
        'DsConfigHandyTablet
        '
        Me.DsConfigHandyTablet.DataSetName = "DsConfigHandyTablet"
        Me.DsConfigHandyTablet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Camarero_Obligatorio8
        '
        Me.Camarero_Obligatorio8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio8", True))
        Me.Camarero_Obligatorio8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio8.Location = New System.Drawing.Point(330, 369)
        ' For the editors, field numbers and rows agree: Camarero_Obligatorio1 and IP_Handy1 sit
        ' on row 1 at y 124, and Camarero_Obligatorio9 and IP_Handy9 on row 9 at y 404. Each
        ' editor's runtime Name is the same string as its field.
        Me.Camarero_Obligatorio8.Name = "Camarero_Obligatorio8"
        Me.Camarero_Obligatorio8.Size = New System.Drawing.Size(64, 26)
        Me.Camarero_Obligatorio8.TabIndex = 87
        Me.Camarero_Obligatorio8.Value = Nothing
        '
        'Camarero_Obligatorio7
        '
        Me.Camarero_Obligatorio7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio7", True))
        Me.Camarero_Obligatorio7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio7.Location = New System.Drawing.Point(330, 334)
        Me.Camarero_Obligatorio7.Name = "Camarero_Obligatorio7"
        Me.Camarero_Obligatorio7.Size = New System.Drawing.Size(64, 26)
        Me.Camarero_Obligatorio7.TabIndex = 87
        Me.Camarero_Obligatorio7.Value = Nothing
        '
        'Camarero_Obligatorio6
        '
        Me.Camarero_Obligatorio6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio6", True))
        Me.Camarero_Obligatorio6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio6.Location = New System.Drawing.Point(330, 299)
        Me.Camarero_Obligatorio6.Name = "Camarero_Obligatorio6"
        Me.Camarero_Obligatorio6.Size = New System.Drawing.Size(64, 26)
        Me.Camarero_Obligatorio6.TabIndex = 87
        Me.Camarero_Obligatorio6.Value = Nothing
        '
        'Camarero_Obligatorio5
        '
        Me.Camarero_Obligatorio5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio5", True))
        Me.Camarero_Obligatorio5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio5.Location = New System.Drawing.Point(330, 264)
        Me.Camarero_Obligatorio5.Name = "Camarero_Obligatorio5"
        Me.Camarero_Obligatorio5.Size = New System.Drawing.Size(64, 26)
        Me.Camarero_Obligatorio5.TabIndex = 87
        Me.Camarero_Obligatorio5.Value = Nothing
        '
        'Camarero_Obligatorio4
        '
        Me.Camarero_Obligatorio4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio4", True))
        Me.Camarero_Obligatorio4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio4.Location = New System.Drawing.Point(330, 228)
        Me.Camarero_Obligatorio4.Name = "Camarero_Obligatorio4"
        Me.Camarero_Obligatorio4.Size = New System.Drawing.Size(64, 26)
        Me.Camarero_Obligatorio4.TabIndex = 87
        Me.Camarero_Obligatorio4.Value = Nothing
        '
        'Camarero_Obligatorio3
        '
        Me.Camarero_Obligatorio3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio3", True))
        Me.Camarero_Obligatorio3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio3.Location = New System.Drawing.Point(330, 194)
        Me.Camarero_Obligatorio3.Name = "Camarero_Obligatorio3"
        Me.Camarero_Obligatorio3.Size = New System.Drawing.Size(64, 26)
        Me.Camarero_Obligatorio3.TabIndex = 87
        Me.Camarero_Obligatorio3.Value = Nothing
        '
        'Camarero_Obligatorio2
        '
        Me.Camarero_Obligatorio2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio2", True))
        Me.Camarero_Obligatorio2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio2.Location = New System.Drawing.Point(330, 159)
        Me.Camarero_Obligatorio2.Name = "Camarero_Obligatorio2"
        Me.Camarero_Obligatorio2.Size = New System.Drawing.Size(64, 26)
        Me.Camarero_Obligatorio2.TabIndex = 87
        Me.Camarero_Obligatorio2.Value = Nothing
        '
        'Camarero_Obligatorio1
        '
        Me.Camarero_Obligatorio1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Camarero_Obligatorio1", True))
        Me.Camarero_Obligatorio1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio1.Location = New System.Drawing.Point(330, 124)
        Me.Camarero_Obligatorio1.Name = "Camarero_Obligatorio1"
        Me.Camarero_Obligatorio1.Size = New System.Drawing.Size(64, 26)
        Me.Camarero_Obligatorio1.TabIndex = 87
        Me.Camarero_Obligatorio1.Value = Nothing
        '
        'IP_Handy9
        '
        Me.IP_Handy9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        ' The text editors also bind through a property called Value, not Text, with formatting
        ' on. A binding added for another TellaNoEditorTexto has to name Value as well, or it will
        ' read and write a different property.
        Me.IP_Handy9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy9", True))
        Me.IP_Handy9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The name column runs from x 34 to 314, under TitleLabel's 33 to 313. The
        ' Camarero_Obligatorio column to its right starts at 330.
        Me.IP_Handy9.Location = New System.Drawing.Point(34, 404)
        Me.IP_Handy9.Name = "IP_Handy9"
        Me.IP_Handy9.Size = New System.Drawing.Size(280, 26)
        ' Unlike the numeric editors, the text editors get no Value = Nothing line. They start
        ' with whatever their type holds by default until the binding fills them.
        Me.IP_Handy9.TabIndex = 87
        '
        'IP_Handy8
        '
        Me.IP_Handy8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IP_Handy8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy8", True))
        Me.IP_Handy8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy8.Location = New System.Drawing.Point(34, 369)
        Me.IP_Handy8.Name = "IP_Handy8"
        Me.IP_Handy8.Size = New System.Drawing.Size(280, 26)
        Me.IP_Handy8.TabIndex = 87
        '
        'IP_Handy7
        '
        Me.IP_Handy7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IP_Handy7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy7", True))
        Me.IP_Handy7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy7.Location = New System.Drawing.Point(34, 334)
        Me.IP_Handy7.Name = "IP_Handy7"
        Me.IP_Handy7.Size = New System.Drawing.Size(280, 26)
        Me.IP_Handy7.TabIndex = 87
        '
        'IP_Handy6
        '
        Me.IP_Handy6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IP_Handy6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy6", True))
        Me.IP_Handy6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy6.Location = New System.Drawing.Point(34, 299)
        Me.IP_Handy6.Name = "IP_Handy6"
        Me.IP_Handy6.Size = New System.Drawing.Size(280, 26)
        Me.IP_Handy6.TabIndex = 87
        '
        'IP_Handy5
        '
        Me.IP_Handy5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IP_Handy5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy5", True))
        Me.IP_Handy5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy5.Location = New System.Drawing.Point(34, 264)
        Me.IP_Handy5.Name = "IP_Handy5"
        Me.IP_Handy5.Size = New System.Drawing.Size(280, 26)
        Me.IP_Handy5.TabIndex = 87
        '
        'IP_Handy4
        '
        Me.IP_Handy4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IP_Handy4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy4", True))
        Me.IP_Handy4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy4.Location = New System.Drawing.Point(34, 229)
        Me.IP_Handy4.Name = "IP_Handy4"
        Me.IP_Handy4.Size = New System.Drawing.Size(280, 26)
        Me.IP_Handy4.TabIndex = 87
        '
        'IP_Handy3
        '
        Me.IP_Handy3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IP_Handy3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy3", True))
        Me.IP_Handy3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy3.Location = New System.Drawing.Point(34, 194)
        Me.IP_Handy3.Name = "IP_Handy3"
        Me.IP_Handy3.Size = New System.Drawing.Size(280, 26)
        Me.IP_Handy3.TabIndex = 87
        '
        'IP_Handy2
        '
        Me.IP_Handy2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IP_Handy2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy2", True))
        Me.IP_Handy2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy2.Location = New System.Drawing.Point(34, 159)
        Me.IP_Handy2.Name = "IP_Handy2"
        Me.IP_Handy2.Size = New System.Drawing.Size(280, 26)
        Me.IP_Handy2.TabIndex = 87
        '
        'IP_Handy1
        '
        Me.IP_Handy1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IP_Handy1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "IP_Handy1", True))
        Me.IP_Handy1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy1.Location = New System.Drawing.Point(34, 124)
        Me.IP_Handy1.Name = "IP_Handy1"
        Me.IP_Handy1.Size = New System.Drawing.Size(280, 26)
        Me.IP_Handy1.TabIndex = 87
        '
        'LinkedLabel1
        '
        Me.LinkedLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        ' The linked labels are WhiteSmoke with a single border, which sets them apart from the
        ' white editable editors. None of the nine in this grid carries a data binding, and this
        ' method gives them no text.
        Me.LinkedLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' All four Cfg settings are Nothing. Nothing in this method ties this label to an editor,
        ' a table or a column to display. The same is true for every TellaNoLabelAsociado and every
        ' TellaNoBotonBuscador on the form, whose table setting is Nothing as well.
        Me.LinkedLabel1.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel1.cfg02_TablaLectura = Nothing
        Me.LinkedLabel1.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel1.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel1.Location = New System.Drawing.Point(448, 264)
        ' The runtime Name differs from the field: LinkedLabel1 is "LblCam5" and sits on row 5 at
        ' y 264. The full mapping is LinkedLabel9 to row 1, 8 to 2, 7 to 3, 6 to 4, 1 to 5, 2 to
        ' 6, 3 to 7, 4 to 8 and 5 to 9. The digit in each Name string matches the row, so a lookup
        ' by Name and a lookup by field use different numbering.
        Me.LinkedLabel1.Name = "LblCam5"
        Me.LinkedLabel1.Size = New System.Drawing.Size(388, 26)
        ' The TabIndex values 90 to 98 on these labels run in reverse of their field numbers:
        ' LinkedLabel1 has 98 and LinkedLabel9 has 90. Labels do not take focus, and with
        ' UseMnemonic off they never pass focus on to a neighbour, so these values do not affect
        ' keyboard movement.
        Me.LinkedLabel1.TabIndex = 98
        ' UseMnemonic is False, so an ampersand in the label text is shown as a literal character
        ' rather than as an access-key underline. Any text placed in the label is displayed
        ' exactly as written.
        Me.LinkedLabel1.UseMnemonic = False
        '
        'LinkedLabel2
        '
        Me.LinkedLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel2.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel2.cfg02_TablaLectura = Nothing
        Me.LinkedLabel2.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel2.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel2.Location = New System.Drawing.Point(448, 299)
        Me.LinkedLabel2.Name = "LblCam6"
        Me.LinkedLabel2.Size = New System.Drawing.Size(388, 26)
        Me.LinkedLabel2.TabIndex = 97
        Me.LinkedLabel2.UseMnemonic = False
        '
        'LinkedLabel3
        '
        Me.LinkedLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel3.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel3.cfg02_TablaLectura = Nothing
        Me.LinkedLabel3.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel3.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel3.Location = New System.Drawing.Point(448, 334)
        Me.LinkedLabel3.Name = "LblCam7"
        Me.LinkedLabel3.Size = New System.Drawing.Size(388, 26)
        Me.LinkedLabel3.TabIndex = 96
        Me.LinkedLabel3.UseMnemonic = False
        '
        'LinkedLabel4
        '
        Me.LinkedLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel4.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel4.cfg02_TablaLectura = Nothing
        Me.LinkedLabel4.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel4.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel4.Location = New System.Drawing.Point(448, 369)
        Me.LinkedLabel4.Name = "LblCam8"
        Me.LinkedLabel4.Size = New System.Drawing.Size(388, 26)
        Me.LinkedLabel4.TabIndex = 95
        Me.LinkedLabel4.UseMnemonic = False
        '
        'LinkedLabel5
        '
        Me.LinkedLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel5.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel5.cfg02_TablaLectura = Nothing
        Me.LinkedLabel5.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel5.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel5.Location = New System.Drawing.Point(448, 404)
        Me.LinkedLabel5.Name = "LblCam9"
        Me.LinkedLabel5.Size = New System.Drawing.Size(388, 26)
        Me.LinkedLabel5.TabIndex = 94
        Me.LinkedLabel5.UseMnemonic = False
        '
        'LinkedLabel6
        '
        Me.LinkedLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel6.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel6.cfg02_TablaLectura = Nothing
        Me.LinkedLabel6.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel6.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel6.Location = New System.Drawing.Point(448, 229)
        Me.LinkedLabel6.Name = "LblCam4"
        Me.LinkedLabel6.Size = New System.Drawing.Size(388, 26)
        Me.LinkedLabel6.TabIndex = 93
        Me.LinkedLabel6.UseMnemonic = False
        '
        'LinkedLabel7
        '
        Me.LinkedLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel7.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel7.cfg02_TablaLectura = Nothing
        Me.LinkedLabel7.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel7.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel7.Location = New System.Drawing.Point(448, 194)
        Me.LinkedLabel7.Name = "LblCam3"
        Me.LinkedLabel7.Size = New System.Drawing.Size(388, 26)
        Me.LinkedLabel7.TabIndex = 92
        Me.LinkedLabel7.UseMnemonic = False
        '
        'LinkedLabel8
        '
        Me.LinkedLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel8.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel8.cfg02_TablaLectura = Nothing
        Me.LinkedLabel8.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel8.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel8.Location = New System.Drawing.Point(448, 159)
        Me.LinkedLabel8.Name = "LblCam2"
        Me.LinkedLabel8.Size = New System.Drawing.Size(388, 26)
        Me.LinkedLabel8.TabIndex = 91
        Me.LinkedLabel8.UseMnemonic = False
        '
        'LinkedLabel9
        '
        Me.LinkedLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel9.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel9.cfg02_TablaLectura = Nothing
        Me.LinkedLabel9.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel9.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel9.Location = New System.Drawing.Point(448, 124)
        Me.LinkedLabel9.Name = "LblCam1"
        Me.LinkedLabel9.Size = New System.Drawing.Size(388, 26)
        Me.LinkedLabel9.TabIndex = 90
        Me.LinkedLabel9.UseMnemonic = False
        '
        'SearchButton2
        '
        Me.SearchButton2.CausesValidation = False
        Me.SearchButton2.Cfg01_ControlEnlace = Nothing
        Me.SearchButton2.Cfg02_TablaSQL = Nothing
        ' Each search button in the form carries the same lookup settings: no target control, "*"
        ' for the column setting, empty where and order strings, and Cfg06_Enlazado_A_Clave False.
        ' Apart from position, size, font and TabIndex, the buttons differ only in their Name
        ' strings.
        Me.SearchButton2.Cfg03_ColumnasSQL = "*"
        Me.SearchButton2.Cfg04_WhereSQL = ""
        Me.SearchButton2.Cfg05_OrderBySQL = ""
        Me.SearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton2.Location = New System.Drawing.Point(401, 264)
        ' As with the labels, button Names follow the rows while field numbers do not.
        ' SearchButton1 is "CamBuscar1" on row 1, SearchButton9, 8 and 7 cover rows 2 to 4, and
        ' SearchButton2 to 6 cover rows 5 to 9. Row 5 therefore holds SearchButton2 "CamBuscar5"
        ' beside LinkedLabel1 "LblCam5", both at y 264.
        Me.SearchButton2.Name = "CamBuscar5"
        Me.SearchButton2.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton2.TabIndex = 89
        ' TabStop is False on every lookup button, so the Tab key passes over them and moves only
        ' between editors. A button is reached by mouse, which is also when its CausesValidation
        ' setting takes effect.
        Me.SearchButton2.TabStop = False
        ' The "..." caption and TopCenter alignment are the same on all nine row buttons. Each row
        ' keeps a steady gap pattern: the Camarero editor ends at 394, the 41-wide button spans
        ' 401 to 442, and the linked label starts at 448.
        Me.SearchButton2.Text = "..."
        Me.SearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton2.UseVisualStyleBackColor = True
        '
        'SearchButton3
        '
        Me.SearchButton3.CausesValidation = False
        Me.SearchButton3.Cfg01_ControlEnlace = Nothing
        Me.SearchButton3.Cfg02_TablaSQL = Nothing
        Me.SearchButton3.Cfg03_ColumnasSQL = "*"
        Me.SearchButton3.Cfg04_WhereSQL = ""
        Me.SearchButton3.Cfg05_OrderBySQL = ""
        Me.SearchButton3.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton3.Location = New System.Drawing.Point(401, 299)
        Me.SearchButton3.Name = "CamBuscar6"
        Me.SearchButton3.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton3.TabIndex = 88
        Me.SearchButton3.TabStop = False
        Me.SearchButton3.Text = "..."
        Me.SearchButton3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton3.UseVisualStyleBackColor = True
        '
        'SearchButton4
        '
        Me.SearchButton4.CausesValidation = False
        Me.SearchButton4.Cfg01_ControlEnlace = Nothing
        Me.SearchButton4.Cfg02_TablaSQL = Nothing
        Me.SearchButton4.Cfg03_ColumnasSQL = "*"
        Me.SearchButton4.Cfg04_WhereSQL = ""
        Me.SearchButton4.Cfg05_OrderBySQL = ""
        Me.SearchButton4.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton4.Location = New System.Drawing.Point(401, 334)
        Me.SearchButton4.Name = "CamBuscar7"
        Me.SearchButton4.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton4.TabIndex = 87
        Me.SearchButton4.TabStop = False
        Me.SearchButton4.Text = "..."
        Me.SearchButton4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton4.UseVisualStyleBackColor = True
        '
        'SearchButton5
        '
        Me.SearchButton5.CausesValidation = False
        Me.SearchButton5.Cfg01_ControlEnlace = Nothing
        Me.SearchButton5.Cfg02_TablaSQL = Nothing
        Me.SearchButton5.Cfg03_ColumnasSQL = "*"
        Me.SearchButton5.Cfg04_WhereSQL = ""
        Me.SearchButton5.Cfg05_OrderBySQL = ""
        Me.SearchButton5.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton5.Location = New System.Drawing.Point(401, 369)
        Me.SearchButton5.Name = "CamBuscar8"
        Me.SearchButton5.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton5.TabIndex = 86
        Me.SearchButton5.TabStop = False
        Me.SearchButton5.Text = "..."
        Me.SearchButton5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton5.UseVisualStyleBackColor = True
        '
        'SearchButton6
        '
        Me.SearchButton6.CausesValidation = False
        Me.SearchButton6.Cfg01_ControlEnlace = Nothing
        Me.SearchButton6.Cfg02_TablaSQL = Nothing
        Me.SearchButton6.Cfg03_ColumnasSQL = "*"
        Me.SearchButton6.Cfg04_WhereSQL = ""
        Me.SearchButton6.Cfg05_OrderBySQL = ""
        Me.SearchButton6.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton6.Location = New System.Drawing.Point(401, 404)
        Me.SearchButton6.Name = "CamBuscar9"
        Me.SearchButton6.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton6.TabIndex = 85
        Me.SearchButton6.TabStop = False
        Me.SearchButton6.Text = "..."
        Me.SearchButton6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton6.UseVisualStyleBackColor = True
        '
        'SearchButton7
        '
        Me.SearchButton7.CausesValidation = False
        Me.SearchButton7.Cfg01_ControlEnlace = Nothing
        Me.SearchButton7.Cfg02_TablaSQL = Nothing
        Me.SearchButton7.Cfg03_ColumnasSQL = "*"
        Me.SearchButton7.Cfg04_WhereSQL = ""
        Me.SearchButton7.Cfg05_OrderBySQL = ""
        Me.SearchButton7.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton7.Location = New System.Drawing.Point(401, 229)
        Me.SearchButton7.Name = "CamBuscar4"
        Me.SearchButton7.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton7.TabIndex = 84
        Me.SearchButton7.TabStop = False
        Me.SearchButton7.Text = "..."
        Me.SearchButton7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton7.UseVisualStyleBackColor = True
        '
        'SearchButton8
        '
        Me.SearchButton8.CausesValidation = False
        Me.SearchButton8.Cfg01_ControlEnlace = Nothing
        Me.SearchButton8.Cfg02_TablaSQL = Nothing
        Me.SearchButton8.Cfg03_ColumnasSQL = "*"
        Me.SearchButton8.Cfg04_WhereSQL = ""
        Me.SearchButton8.Cfg05_OrderBySQL = ""
        Me.SearchButton8.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton8.Location = New System.Drawing.Point(401, 194)
        Me.SearchButton8.Name = "CamBuscar3"
        Me.SearchButton8.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton8.TabIndex = 83
        Me.SearchButton8.TabStop = False
        Me.SearchButton8.Text = "..."
        Me.SearchButton8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton8.UseVisualStyleBackColor = True
        '
        'SearchButton9
        '
        Me.SearchButton9.CausesValidation = False
        Me.SearchButton9.Cfg01_ControlEnlace = Nothing
        Me.SearchButton9.Cfg02_TablaSQL = Nothing
        Me.SearchButton9.Cfg03_ColumnasSQL = "*"
        Me.SearchButton9.Cfg04_WhereSQL = ""
        Me.SearchButton9.Cfg05_OrderBySQL = ""
        Me.SearchButton9.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton9.Location = New System.Drawing.Point(401, 159)
        Me.SearchButton9.Name = "CamBuscar2"
        Me.SearchButton9.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton9.TabIndex = 82
        Me.SearchButton9.TabStop = False
        Me.SearchButton9.Text = "..."
        Me.SearchButton9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton9.UseVisualStyleBackColor = True
        '
        'SearchButton1
        '
        Me.SearchButton1.CausesValidation = False
        Me.SearchButton1.Cfg01_ControlEnlace = Nothing
        Me.SearchButton1.Cfg02_TablaSQL = Nothing
        Me.SearchButton1.Cfg03_ColumnasSQL = "*"
        Me.SearchButton1.Cfg04_WhereSQL = ""
        Me.SearchButton1.Cfg05_OrderBySQL = ""
        Me.SearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton1.Location = New System.Drawing.Point(401, 124)
        Me.SearchButton1.Name = "CamBuscar1"
        Me.SearchButton1.Size = New System.Drawing.Size(41, 26)
        Me.SearchButton1.TabIndex = 81
        Me.SearchButton1.TabStop = False
        Me.SearchButton1.Text = "..."
        Me.SearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(329, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(508, 45)
        Me.Label3.TabIndex = 20
        ' The header texts are fixed strings: TitleLabel shows "Nombre" over the IP_Handy column,
        ' and Label3 shows "Empleado Único" over the three columns to its right.
        Me.Label3.Text = "Empleado Único"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        ' TitleLabel's top at y 70 plus its height of 45 ends at 115, nine pixels above the first
        ' row at 124.
        Me.TitleLabel.Location = New System.Drawing.Point(33, 70)
        ' The runtime Name "LabelNombreHandys" differs from the field TitleLabel. Label3, by
        ' contrast, keeps its field name as its Name.
        Me.TitleLabel.Name = "LabelNombreHandys"
        Me.TitleLabel.Size = New System.Drawing.Size(280, 45)
        Me.TitleLabel.TabIndex = 18
        Me.TitleLabel.Text = "Nombre"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl2.Controls.Add(Me.SectionGroupBox2)
        Me.UltraTabPageControl2.Controls.Add(Me.SectionGroupBox1)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(946, 513)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.G1_Obligatorio_EntrarComensales)
        Me.GroupBox6.Controls.Add(Me.G1_Pago_Directo)
        Me.GroupBox6.Controls.Add(Me.G1_Peticion_Comensales)
        Me.GroupBox6.Controls.Add(Me.G1_Edicion_Aut_FastFood)
        Me.GroupBox6.Controls.Add(Me.G1_Aplicar_Hora_Feliz)
        Me.GroupBox6.Controls.Add(Me.G1_Peticion_Cambio)
        Me.GroupBox6.Controls.Add(Me.G1_Edicion_Aut_Menu)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.Location = New System.Drawing.Point(594, 29)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(342, 272)
        ' TabIndex 115 places this box after GroupBox4 (0), the two section boxes (1 and 2) and
        ' GroupBox7 (3), so keyboard focus reaches these options last on the page.
        Me.GroupBox6.TabIndex = 115
        Me.GroupBox6.TabStop = False
        '
        'G1_Obligatorio_EntrarComensales
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.G1_Obligatorio_EntrarComensales.Appearance = Appearance2
        Me.G1_Obligatorio_EntrarComensales.BackColor = System.Drawing.Color.Transparent
        ' BitAsociado is 0 and BloquearEdicion is False on all eight TellaNoEditorCheck controls.
        ' They differ only in Appearance object, position, size, text, TabIndex and bound column,
        ' plus CheckAlign on the two ticket switches.
        Me.G1_Obligatorio_EntrarComensales.BitAsociado = 0
        Me.G1_Obligatorio_EntrarComensales.BloquearEdicion = False
        ' The check editors bind CheckedValue, with formatting on. The column value passes through
        ' that property, so how the editor type handles the column's values decides what the box
        ' shows.
        Me.G1_Obligatorio_EntrarComensales.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "G1_Obligatorio_EntrarComensales", True))
        Me.G1_Obligatorio_EntrarComensales.Location = New System.Drawing.Point(11, 74)
        Me.G1_Obligatorio_EntrarComensales.Name = "G1_Obligatorio_EntrarComensales"
        Me.G1_Obligatorio_EntrarComensales.Size = New System.Drawing.Size(320, 24)
        ' TabIndex values in this box do not follow the vertical order. From the top:
        ' Peticion_Comensales at y 44 has 110, Obligatorio_EntrarComensales at 74 has 416,
        ' Aplicar_Hora_Feliz at 104 has 111, Edicion_Aut_Menu at 129 has 113, Edicion_Aut_FastFood
        ' at 154 has 114, Peticion_Cambio at 179 has 112 and Pago_Directo at 204 has 415. Tab
        ' therefore visits y 44, 104, 179, 129, 154, 204 and finally 74.
        Me.G1_Obligatorio_EntrarComensales.TabIndex = 416
        Me.G1_Obligatorio_EntrarComensales.Text = "Obligatorio introducir Comensales"
        '
        'G1_Pago_Directo
        '
        Me.G1_Pago_Directo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataBindingSource, "G1_Pago_Directo", True))
        ' G1_Pago_Directo is a plain System.Windows.Forms.CheckBox, not a TellaNoEditorCheck. It has
        ' no Appearance, BitAsociado or BloquearEdicion settings, and it binds the Boolean Checked
        ' property instead of CheckedValue. A Boolean can hold only checked or unchecked, so code
        ' that treats all options alike by their TellaNo type will not find this one.
        Me.G1_Pago_Directo.Location = New System.Drawing.Point(11, 204)
        Me.G1_Pago_Directo.Name = "G1_Pago_Directo"
        ' The column steps 30 pixels for its first three rows (44, 74, 104) and 25 for the rest
        ' (129, 154, 179, 204). A new option below Pago_Directo at the 25-pixel step would go at y
        ' 229 and end at 253, inside the box's height of 272.
        Me.G1_Pago_Directo.Size = New System.Drawing.Size(320, 24)
        Me.G1_Pago_Directo.TabIndex = 415
        Me.G1_Pago_Directo.Text = "Pago Directo"
        Me.G1_Pago_Directo.UseVisualStyleBackColor = True
        '
        'G1_Peticion_Comensales
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.G1_Peticion_Comensales.Appearance = Appearance3
        Me.G1_Peticion_Comensales.BackColor = System.Drawing.Color.Transparent
        Me.G1_Peticion_Comensales.BitAsociado = 0
        Me.G1_Peticion_Comensales.BloquearEdicion = False
        Me.G1_Peticion_Comensales.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "G1_Peticion_Comensales", True))
        Me.G1_Peticion_Comensales.Location = New System.Drawing.Point(11, 44)
        Me.G1_Peticion_Comensales.Name = "G1_Peticion_Comensales"
        Me.G1_Peticion_Comensales.Size = New System.Drawing.Size(320, 24)
        Me.G1_Peticion_Comensales.TabIndex = 110
        Me.G1_Peticion_Comensales.Text = "Petición Comensales"
        '
        'G1_Edicion_Aut_FastFood
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.G1_Edicion_Aut_FastFood.Appearance = Appearance4
        Me.G1_Edicion_Aut_FastFood.BackColor = System.Drawing.Color.Transparent
        Me.G1_Edicion_Aut_FastFood.BitAsociado = 0
        Me.G1_Edicion_Aut_FastFood.BloquearEdicion = False
        Me.G1_Edicion_Aut_FastFood.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "G1_Edicion_Aut_FastFood", True))
        Me.G1_Edicion_Aut_FastFood.Location = New System.Drawing.Point(11, 154)
        Me.G1_Edicion_Aut_FastFood.Name = "G1_Edicion_Aut_FastFood"
        Me.G1_Edicion_Aut_FastFood.Size = New System.Drawing.Size(320, 24)
        Me.G1_Edicion_Aut_FastFood.TabIndex = 114
        Me.G1_Edicion_Aut_FastFood.Text = "Edición Automática FastFood"
        '
        'G1_Aplicar_Hora_Feliz
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.G1_Aplicar_Hora_Feliz.Appearance = Appearance5
        Me.G1_Aplicar_Hora_Feliz.BackColor = System.Drawing.Color.Transparent
        Me.G1_Aplicar_Hora_Feliz.BitAsociado = 0
        Me.G1_Aplicar_Hora_Feliz.BloquearEdicion = False
        Me.G1_Aplicar_Hora_Feliz.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "G1_Aplicar_Hora_Feliz", True))
        Me.G1_Aplicar_Hora_Feliz.Location = New System.Drawing.Point(11, 104)
        Me.G1_Aplicar_Hora_Feliz.Name = "G1_Aplicar_Hora_Feliz"
        Me.G1_Aplicar_Hora_Feliz.Size = New System.Drawing.Size(320, 24)
        Me.G1_Aplicar_Hora_Feliz.TabIndex = 111
        Me.G1_Aplicar_Hora_Feliz.Text = "Aplicar Hora Feliz"
        '
        'G1_Peticion_Cambio
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.G1_Peticion_Cambio.Appearance = Appearance8
        Me.G1_Peticion_Cambio.BackColor = System.Drawing.Color.Transparent
        Me.G1_Peticion_Cambio.BitAsociado = 0
        Me.G1_Peticion_Cambio.BloquearEdicion = False
        Me.G1_Peticion_Cambio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "G1_Peticion_Cambio", True))
        Me.G1_Peticion_Cambio.Location = New System.Drawing.Point(11, 179)
        Me.G1_Peticion_Cambio.Name = "G1_Peticion_Cambio"
        Me.G1_Peticion_Cambio.Size = New System.Drawing.Size(320, 24)
        Me.G1_Peticion_Cambio.TabIndex = 112
        Me.G1_Peticion_Cambio.Text = "Petición de Cambio"
        '
        'G1_Edicion_Aut_Menu
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.G1_Edicion_Aut_Menu.Appearance = Appearance9
        Me.G1_Edicion_Aut_Menu.BackColor = System.Drawing.Color.Transparent
        Me.G1_Edicion_Aut_Menu.BitAsociado = 0
        Me.G1_Edicion_Aut_Menu.BloquearEdicion = False
        Me.G1_Edicion_Aut_Menu.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "G1_Edicion_Aut_Menu", True))
        Me.G1_Edicion_Aut_Menu.Location = New System.Drawing.Point(11, 129)
        Me.G1_Edicion_Aut_Menu.Name = "G1_Edicion_Aut_Menu"
        Me.G1_Edicion_Aut_Menu.Size = New System.Drawing.Size(320, 24)
        Me.G1_Edicion_Aut_Menu.TabIndex = 113
        Me.G1_Edicion_Aut_Menu.Text = "Edición Automática Menús"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.G1_Salon5)
        Me.GroupBox7.Controls.Add(Me.G1_Salon4)
        Me.GroupBox7.Controls.Add(Me.G1_Salon3)
        Me.GroupBox7.Controls.Add(Me.G1_Salon2)
        Me.GroupBox7.Controls.Add(Me.G1_Salon1)
        Me.GroupBox7.Controls.Add(Me.LinkedLabel16)
        Me.GroupBox7.Controls.Add(Me.SearchButton16)
        Me.GroupBox7.Controls.Add(Me.LinkedLabel17)
        Me.GroupBox7.Controls.Add(Me.SearchButton17)
        Me.GroupBox7.Controls.Add(Me.LinkedLabel14)
        Me.GroupBox7.Controls.Add(Me.SearchButton14)
        Me.GroupBox7.Controls.Add(Me.LinkedLabel15)
        Me.GroupBox7.Controls.Add(Me.SearchButton15)
        Me.GroupBox7.Controls.Add(Me.LinkedLabel13)
        Me.GroupBox7.Controls.Add(Me.SearchButton13)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(594, 307)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(342, 180)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        ' Of the two right-hand boxes, GroupBox7 is the one with a caption. Its Salon editors use
        ' Arial 9 regular at 44 by 22, smaller than the first-tab editors.
        Me.GroupBox7.Text = "Salones Utilizables"
        '
        'G1_Salon5
        '
        Me.G1_Salon5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Salon5", True))
        Me.G1_Salon5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Salon5.Location = New System.Drawing.Point(7, 154)
        Me.G1_Salon5.Name = "G1_Salon5"
        Me.G1_Salon5.Size = New System.Drawing.Size(44, 22)
        Me.G1_Salon5.TabIndex = 113
        Me.G1_Salon5.Value = Nothing
        '
        'G1_Salon4
        '
        Me.G1_Salon4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Salon4", True))
        Me.G1_Salon4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Salon4.Location = New System.Drawing.Point(7, 120)
        Me.G1_Salon4.Name = "G1_Salon4"
        Me.G1_Salon4.Size = New System.Drawing.Size(44, 22)
        Me.G1_Salon4.TabIndex = 113
        Me.G1_Salon4.Value = Nothing
        '
        'G1_Salon3
        '
        Me.G1_Salon3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Salon3", True))
        Me.G1_Salon3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Salon3.Location = New System.Drawing.Point(7, 86)
        Me.G1_Salon3.Name = "G1_Salon3"
        Me.G1_Salon3.Size = New System.Drawing.Size(44, 22)
        Me.G1_Salon3.TabIndex = 113
        Me.G1_Salon3.Value = Nothing
        '
        'G1_Salon2
        '
        Me.G1_Salon2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Salon2", True))
        Me.G1_Salon2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Salon2.Location = New System.Drawing.Point(7, 52)
        Me.G1_Salon2.Name = "G1_Salon2"
        Me.G1_Salon2.Size = New System.Drawing.Size(44, 22)
        Me.G1_Salon2.TabIndex = 113
        Me.G1_Salon2.Value = Nothing
        '
        'G1_Salon1
        '
        Me.G1_Salon1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Salon1", True))
        Me.G1_Salon1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Salon1.Location = New System.Drawing.Point(7, 18)
        Me.G1_Salon1.Name = "G1_Salon1"
        Me.G1_Salon1.Size = New System.Drawing.Size(44, 22)
        Me.G1_Salon1.TabIndex = 113
        Me.G1_Salon1.Value = Nothing
        '
        'LinkedLabel16
        '
        Me.LinkedLabel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel16.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel16.cfg02_TablaLectura = Nothing
        Me.LinkedLabel16.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel16.cfg04_ColumnaMostrar = Nothing
        ' The Salon labels use Arial 8 regular and the Salon buttons Arial 8.25 bold. Both are set
        ' on each control and override GroupBox7's Arial 9 bold.
        Me.LinkedLabel16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel16.Location = New System.Drawing.Point(104, 155)
        ' Field numbers and Name digits disagree here too. LinkedLabel13 is "LblG1Salon1", 15 is
        ' "LblG1Salon2", 14 is "LblG1Salon3", 17 is "LblG1Salon4" and 16 is "LblG1Salon5". The
        ' buttons follow the same pattern: SearchButton13, 15, 14, 17 and 16 serve Salon rows 1 to
        ' 5.
        Me.LinkedLabel16.Name = "LblG1Salon5"
        Me.LinkedLabel16.Size = New System.Drawing.Size(231, 21)
        Me.LinkedLabel16.TabIndex = 96
        Me.LinkedLabel16.UseMnemonic = False
        '
        'SearchButton16
        '
        Me.SearchButton16.CausesValidation = False
        Me.SearchButton16.Cfg01_ControlEnlace = Nothing
        Me.SearchButton16.Cfg02_TablaSQL = Nothing
        Me.SearchButton16.Cfg03_ColumnasSQL = "*"
        Me.SearchButton16.Cfg04_WhereSQL = ""
        Me.SearchButton16.Cfg05_OrderBySQL = ""
        Me.SearchButton16.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton16.Location = New System.Drawing.Point(58, 155)
        Me.SearchButton16.Name = "G1SalonBuscar5"
        Me.SearchButton16.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton16.TabIndex = 95
        ' The Salon buttons keep TabStop False like every lookup button, so Tab in GroupBox7 moves
        ' only among the five Salon editors.
        Me.SearchButton16.TabStop = False
        Me.SearchButton16.Text = "..."
        Me.SearchButton16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton16.UseVisualStyleBackColor = True
        '
        'LinkedLabel17
        '
        Me.LinkedLabel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel17.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel17.cfg02_TablaLectura = Nothing
        Me.LinkedLabel17.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel17.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel17.Location = New System.Drawing.Point(104, 121)
        Me.LinkedLabel17.Name = "LblG1Salon4"
        Me.LinkedLabel17.Size = New System.Drawing.Size(231, 21)
        Me.LinkedLabel17.TabIndex = 94
        Me.LinkedLabel17.UseMnemonic = False
        '
        'SearchButton17
        '
        Me.SearchButton17.CausesValidation = False
        Me.SearchButton17.Cfg01_ControlEnlace = Nothing
        Me.SearchButton17.Cfg02_TablaSQL = Nothing
        Me.SearchButton17.Cfg03_ColumnasSQL = "*"
        Me.SearchButton17.Cfg04_WhereSQL = ""
        Me.SearchButton17.Cfg05_OrderBySQL = ""
        Me.SearchButton17.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton17.Location = New System.Drawing.Point(58, 121)
        Me.SearchButton17.Name = "G1SalonBuscar4"
        Me.SearchButton17.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton17.TabIndex = 93
        Me.SearchButton17.TabStop = False
        Me.SearchButton17.Text = "..."
        Me.SearchButton17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton17.UseVisualStyleBackColor = True
        '
        'LinkedLabel14
        '
        Me.LinkedLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel14.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel14.cfg02_TablaLectura = Nothing
        Me.LinkedLabel14.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel14.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel14.Location = New System.Drawing.Point(104, 87)
        Me.LinkedLabel14.Name = "LblG1Salon3"
        Me.LinkedLabel14.Size = New System.Drawing.Size(231, 21)
        Me.LinkedLabel14.TabIndex = 92
        Me.LinkedLabel14.UseMnemonic = False
        '
        'SearchButton14
        '
        Me.SearchButton14.CausesValidation = False
        Me.SearchButton14.Cfg01_ControlEnlace = Nothing
        Me.SearchButton14.Cfg02_TablaSQL = Nothing
        Me.SearchButton14.Cfg03_ColumnasSQL = "*"
        Me.SearchButton14.Cfg04_WhereSQL = ""
        Me.SearchButton14.Cfg05_OrderBySQL = ""
        Me.SearchButton14.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton14.Location = New System.Drawing.Point(58, 87)
        Me.SearchButton14.Name = "G1SalonBuscar3"
        Me.SearchButton14.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton14.TabIndex = 91
        Me.SearchButton14.TabStop = False
        Me.SearchButton14.Text = "..."
        Me.SearchButton14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton14.UseVisualStyleBackColor = True
        '
        'LinkedLabel15
        '
        Me.LinkedLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel15.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel15.cfg02_TablaLectura = Nothing
        Me.LinkedLabel15.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel15.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel15.Location = New System.Drawing.Point(104, 53)
        Me.LinkedLabel15.Name = "LblG1Salon2"
        Me.LinkedLabel15.Size = New System.Drawing.Size(231, 21)
        Me.LinkedLabel15.TabIndex = 90
        Me.LinkedLabel15.UseMnemonic = False
        '
        'SearchButton15
        '
        Me.SearchButton15.CausesValidation = False
        Me.SearchButton15.Cfg01_ControlEnlace = Nothing
        Me.SearchButton15.Cfg02_TablaSQL = Nothing
        Me.SearchButton15.Cfg03_ColumnasSQL = "*"
        Me.SearchButton15.Cfg04_WhereSQL = ""
        Me.SearchButton15.Cfg05_OrderBySQL = ""
        Me.SearchButton15.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton15.Location = New System.Drawing.Point(58, 53)
        Me.SearchButton15.Name = "G1SalonBuscar2"
        Me.SearchButton15.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton15.TabIndex = 89
        Me.SearchButton15.TabStop = False
        Me.SearchButton15.Text = "..."
        Me.SearchButton15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton15.UseVisualStyleBackColor = True
        '
        'LinkedLabel13
        '
        Me.LinkedLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel13.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel13.cfg02_TablaLectura = Nothing
        Me.LinkedLabel13.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel13.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel13.Location = New System.Drawing.Point(104, 19)
        Me.LinkedLabel13.Name = "LblG1Salon1"
        Me.LinkedLabel13.Size = New System.Drawing.Size(231, 21)
        Me.LinkedLabel13.TabIndex = 86
        Me.LinkedLabel13.UseMnemonic = False
        '
        'SearchButton13
        '
        Me.SearchButton13.CausesValidation = False
        Me.SearchButton13.Cfg01_ControlEnlace = Nothing
        Me.SearchButton13.Cfg02_TablaSQL = Nothing
        Me.SearchButton13.Cfg03_ColumnasSQL = "*"
        Me.SearchButton13.Cfg04_WhereSQL = ""
        Me.SearchButton13.Cfg05_OrderBySQL = ""
        Me.SearchButton13.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton13.Location = New System.Drawing.Point(58, 19)
        Me.SearchButton13.Name = "G1SalonBuscar1"
        Me.SearchButton13.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton13.TabIndex = 85
        Me.SearchButton13.TabStop = False
        Me.SearchButton13.Text = "..."
        Me.SearchButton13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' Each label and button sits one pixel below its editor (19 against 18 for row 1, 155
        ' against 154 for row 5) and is 21 high against the editor's 22, so they line up with the
        ' editor's text.
        Me.SearchButton13.UseVisualStyleBackColor = True
        '
        'SectionGroupBox2
        '
        Me.SectionGroupBox2.BackColor = System.Drawing.Color.White
        Me.SectionGroupBox2.Controls.Add(Me.G1_Diseno_Comprobante_TicMesa)
        Me.SectionGroupBox2.Controls.Add(Me.G1_Diseno_TicMesa)
        Me.SectionGroupBox2.Controls.Add(Me.G1_Impresora_Comprobante_TicMesa)
        Me.SectionGroupBox2.Controls.Add(Me.G1_Impresora_TicMesa)
        Me.SectionGroupBox2.Controls.Add(Me.G1_Ticket_Mesa)
        Me.SectionGroupBox2.Controls.Add(Me.ClickButton6)
        Me.SectionGroupBox2.Controls.Add(Me.ClickButton7)
        Me.SectionGroupBox2.Controls.Add(Me.ClickButton1)
        Me.SectionGroupBox2.Controls.Add(Me.ClickButton2)
        Me.SectionGroupBox2.Controls.Add(Me.Label6)
        Me.SectionGroupBox2.Controls.Add(Me.Label5)
        Me.SectionGroupBox2.Controls.Add(Me.SearchButton19)
        Me.SectionGroupBox2.Controls.Add(Me.LinkedLabel19)
        Me.SectionGroupBox2.Controls.Add(Me.Label4)
        Me.SectionGroupBox2.Controls.Add(Me.SearchButton18)
        Me.SectionGroupBox2.Controls.Add(Me.LinkedLabel18)
        Me.SectionGroupBox2.Controls.Add(Me.DescriptionLabel6)
        Me.SectionGroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroupBox2.Location = New System.Drawing.Point(13, 307)
        ' The runtime Name is "GroupBoxG1_TicketMesa", not SectionGroupBox2. The bar box is
        ' likewise named "GroupBoxG1_TicketBarra" at run time.
        Me.SectionGroupBox2.Name = "GroupBoxG1_TicketMesa"
        ' Its height of 180 matches GroupBox7 to its right, and both start at y 307, so their
        ' bottoms line up at 487. The bar box above is 171 high from 130, ending at 301, the same
        ' bottom as GroupBox6 at 29 plus 272.
        Me.SectionGroupBox2.Size = New System.Drawing.Size(566, 180)
        Me.SectionGroupBox2.TabIndex = 2
        Me.SectionGroupBox2.TabStop = False
        Me.SectionGroupBox2.Text = "Configuración Tickets Mesas"
        '
        'G1_Diseno_Comprobante_TicMesa
        '
        Me.G1_Diseno_Comprobante_TicMesa.BackColor = System.Drawing.Color.WhiteSmoke
        Me.G1_Diseno_Comprobante_TicMesa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G1_Diseno_Comprobante_TicMesa.Cfg01_ControlEnlace = Nothing
        Me.G1_Diseno_Comprobante_TicMesa.cfg02_TablaLectura = Nothing
        Me.G1_Diseno_Comprobante_TicMesa.cfg03_ColumnaLectura = Nothing
        Me.G1_Diseno_Comprobante_TicMesa.cfg04_ColumnaMostrar = Nothing
        ' The design values are TellaNoLabelAsociado controls bound through Text with formatting
        ' on, so the column value is shown as text. These four design labels, two per box, are the
        ' only TellaNoLabelAsociado controls in the form that carry a binding.
        Me.G1_Diseno_Comprobante_TicMesa.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "G1_Diseno_Comprobante_TicMesa", True))
        Me.G1_Diseno_Comprobante_TicMesa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The design value spans x 216 to 386. The "..." button beside it starts at 392, and the
        ' image button at 439 ends at 474.
        Me.G1_Diseno_Comprobante_TicMesa.Location = New System.Drawing.Point(216, 140)
        Me.G1_Diseno_Comprobante_TicMesa.Name = "G1_Diseno_Comprobante_TicMesa"
        Me.G1_Diseno_Comprobante_TicMesa.Size = New System.Drawing.Size(170, 21)
        Me.G1_Diseno_Comprobante_TicMesa.TabIndex = 113
        Me.G1_Diseno_Comprobante_TicMesa.UseMnemonic = False
        '
        'G1_Diseno_TicMesa
        '
        Me.G1_Diseno_TicMesa.BackColor = System.Drawing.Color.WhiteSmoke
        Me.G1_Diseno_TicMesa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G1_Diseno_TicMesa.Cfg01_ControlEnlace = Nothing
        Me.G1_Diseno_TicMesa.cfg02_TablaLectura = Nothing
        Me.G1_Diseno_TicMesa.cfg03_ColumnaLectura = Nothing
        Me.G1_Diseno_TicMesa.cfg04_ColumnaMostrar = Nothing
        Me.G1_Diseno_TicMesa.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "G1_Diseno_TicMesa", True))
        Me.G1_Diseno_TicMesa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Diseno_TicMesa.Location = New System.Drawing.Point(216, 110)
        Me.G1_Diseno_TicMesa.Name = "G1_Diseno_TicMesa"
        Me.G1_Diseno_TicMesa.Size = New System.Drawing.Size(170, 21)
        Me.G1_Diseno_TicMesa.TabIndex = 113
        Me.G1_Diseno_TicMesa.UseMnemonic = False
        '
        'G1_Impresora_Comprobante_TicMesa
        '
        Me.G1_Impresora_Comprobante_TicMesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Impresora_Comprobante_TicMesa", True))
        Me.G1_Impresora_Comprobante_TicMesa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Impresora_Comprobante_TicMesa.Location = New System.Drawing.Point(216, 80)
        Me.G1_Impresora_Comprobante_TicMesa.Name = "G1_Impresora_Comprobante_TicMesa"
        Me.G1_Impresora_Comprobante_TicMesa.Size = New System.Drawing.Size(48, 22)
        Me.G1_Impresora_Comprobante_TicMesa.TabIndex = 113
        Me.G1_Impresora_Comprobante_TicMesa.Value = Nothing
        '
        'G1_Impresora_TicMesa
        '
        Me.G1_Impresora_TicMesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Impresora_TicMesa", True))
        Me.G1_Impresora_TicMesa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Impresora_TicMesa.Location = New System.Drawing.Point(216, 52)
        Me.G1_Impresora_TicMesa.Name = "G1_Impresora_TicMesa"
        Me.G1_Impresora_TicMesa.Size = New System.Drawing.Size(48, 22)
        Me.G1_Impresora_TicMesa.TabIndex = 113
        Me.G1_Impresora_TicMesa.Value = Nothing
        '
        'G1_Ticket_Mesa
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.G1_Ticket_Mesa.Appearance = Appearance11
        Me.G1_Ticket_Mesa.BackColor = System.Drawing.Color.Transparent
        Me.G1_Ticket_Mesa.BitAsociado = 0
        Me.G1_Ticket_Mesa.BloquearEdicion = False
        ' CheckAlign MiddleRight puts the check square at the right end of the 216-wide control,
        ' which runs from x 15 to 231. The caption "Realizar Tickets de Mesa" is drawn to its
        ' left.
        Me.G1_Ticket_Mesa.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.G1_Ticket_Mesa.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "G1_Ticket_Mesa", True))
        Me.G1_Ticket_Mesa.Location = New System.Drawing.Point(15, 27)
        Me.G1_Ticket_Mesa.Name = "G1_Ticket_Mesa"
        Me.G1_Ticket_Mesa.Size = New System.Drawing.Size(216, 20)
        Me.G1_Ticket_Mesa.TabIndex = 113
        Me.G1_Ticket_Mesa.Text = "Realizar Tickets de Mesa"
        '
        'ClickButton6
        '
        Me.ClickButton6.CausesValidation = False
        Me.ClickButton6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The image buttons take their picture from the project resource Image52 and set no Text,
        ' unlike the "..." buttons. They are 35 wide instead of 41.
        Me.ClickButton6.Image = My.Resources.Resources.Image52
        Me.ClickButton6.Location = New System.Drawing.Point(439, 140)
        ' The runtime Names of these TellaNoBotonClick controls begin with "TellaNoBotonBuscador"
        ' even though they are not TellaNoBotonBuscador controls and carry no Cfg settings. In
        ' this box, ClickButton2 "TellaNoBotonBuscador33" and ClickButton7
        ' "TellaNoBotonBuscador33Borrar" sit on the ticket design row at y 110. ClickButton1
        ' "TellaNoBotonBuscador32" and ClickButton6 "TellaNoBotonBuscador32Borrar" sit on the
        ' receipt design row at y 140.
        Me.ClickButton6.Name = "TellaNoBotonBuscador32Borrar"
        Me.ClickButton6.Size = New System.Drawing.Size(35, 21)
        ' The image buttons have TabIndex 415 and 416 and TabStop False like the other buttons, so
        ' their high indexes never come into play for the Tab key.
        Me.ClickButton6.TabIndex = 416
        Me.ClickButton6.TabStop = False
        Me.ClickButton6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClickButton6.UseVisualStyleBackColor = True
        '
        'ClickButton7
        '
        Me.ClickButton7.CausesValidation = False
        Me.ClickButton7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton7.Image = My.Resources.Resources.Image52
        Me.ClickButton7.Location = New System.Drawing.Point(439, 110)
        Me.ClickButton7.Name = "TellaNoBotonBuscador33Borrar"
        Me.ClickButton7.Size = New System.Drawing.Size(35, 21)
        Me.ClickButton7.TabIndex = 415
        Me.ClickButton7.TabStop = False
        Me.ClickButton7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClickButton7.UseVisualStyleBackColor = True
        '
        'ClickButton1
        '
        Me.ClickButton1.CausesValidation = False
        Me.ClickButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton1.Location = New System.Drawing.Point(392, 140)
        Me.ClickButton1.Name = "TellaNoBotonBuscador32"
        Me.ClickButton1.Size = New System.Drawing.Size(41, 21)
        Me.ClickButton1.TabIndex = 97
        Me.ClickButton1.TabStop = False
        Me.ClickButton1.Text = "..."
        Me.ClickButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClickButton1.UseVisualStyleBackColor = True
        '
        'ClickButton2
        '
        Me.ClickButton2.CausesValidation = False
        Me.ClickButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton2.Location = New System.Drawing.Point(392, 110)
        Me.ClickButton2.Name = "TellaNoBotonBuscador33"
        Me.ClickButton2.Size = New System.Drawing.Size(41, 21)
        Me.ClickButton2.TabIndex = 96
        Me.ClickButton2.TabStop = False
        Me.ClickButton2.Text = "..."
        Me.ClickButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClickButton2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        ' The captions in this box are AutoSize labels with no font of their own, so they inherit
        ' Arial 9 bold from SectionGroupBox2. With AutoSize on, the Size given here is recomputed
        ' from the text and that font.
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(12, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 15)
        Me.Label6.TabIndex = 95
        ' The caption texts match the bar box word for word: "Diseño Comprobante", "Diseño de
        ' Tickets", "Impresora Comprobante" and "Impresora Fras Sim". The two boxes differ on
        ' screen only in their group box captions.
        Me.Label6.Text = "Diseño Comprobante"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 15)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Diseño de Tickets"
        '
        'SearchButton19
        '
        Me.SearchButton19.CausesValidation = False
        Me.SearchButton19.Cfg01_ControlEnlace = Nothing
        Me.SearchButton19.Cfg02_TablaSQL = Nothing
        Me.SearchButton19.Cfg03_ColumnasSQL = "*"
        Me.SearchButton19.Cfg04_WhereSQL = ""
        Me.SearchButton19.Cfg05_OrderBySQL = ""
        Me.SearchButton19.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton19.Location = New System.Drawing.Point(271, 81)
        ' SearchButton19 "ImpComMesaBuscar" and LinkedLabel19 "LblImpComMesa" belong to the
        ' receipt printer row at y 81. SearchButton18 "ImpMesaBuscar" and LinkedLabel18
        ' "LblImpMesa" belong to the printer row at y 53. In the bar box, SearchButton12 with
        ' LinkedLabel12 and SearchButton11 with LinkedLabel11 fill the same roles.
        Me.SearchButton19.Name = "ImpComMesaBuscar"
        Me.SearchButton19.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton19.TabIndex = 90
        Me.SearchButton19.TabStop = False
        Me.SearchButton19.Text = "..."
        Me.SearchButton19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton19.UseVisualStyleBackColor = True
        '
        'LinkedLabel19
        '
        Me.LinkedLabel19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel19.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel19.cfg02_TablaLectura = Nothing
        Me.LinkedLabel19.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel19.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel19.Location = New System.Drawing.Point(318, 81)
        Me.LinkedLabel19.Name = "LblImpComMesa"
        Me.LinkedLabel19.Size = New System.Drawing.Size(239, 21)
        Me.LinkedLabel19.TabIndex = 89
        Me.LinkedLabel19.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(146, 15)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "Impresora Comprobante"
        '
        'SearchButton18
        '
        Me.SearchButton18.CausesValidation = False
        Me.SearchButton18.Cfg01_ControlEnlace = Nothing
        Me.SearchButton18.Cfg02_TablaSQL = Nothing
        Me.SearchButton18.Cfg03_ColumnasSQL = "*"
        Me.SearchButton18.Cfg04_WhereSQL = ""
        Me.SearchButton18.Cfg05_OrderBySQL = ""
        Me.SearchButton18.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton18.Location = New System.Drawing.Point(271, 53)
        Me.SearchButton18.Name = "ImpMesaBuscar"
        Me.SearchButton18.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton18.TabIndex = 86
        Me.SearchButton18.TabStop = False
        Me.SearchButton18.Text = "..."
        Me.SearchButton18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton18.UseVisualStyleBackColor = True
        '
        'LinkedLabel18
        '
        Me.LinkedLabel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel18.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel18.cfg02_TablaLectura = Nothing
        Me.LinkedLabel18.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel18.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel18.Location = New System.Drawing.Point(318, 53)
        Me.LinkedLabel18.Name = "LblImpMesa"
        Me.LinkedLabel18.Size = New System.Drawing.Size(239, 21)
        Me.LinkedLabel18.TabIndex = 85
        Me.LinkedLabel18.UseMnemonic = False
        '
        'DescriptionLabel6
        '
        Me.DescriptionLabel6.AutoSize = True
        Me.DescriptionLabel6.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel6.Location = New System.Drawing.Point(12, 56)
        ' DescriptionLabel6 has a Name built on the column name, "G1_Impresora_TicMesaLabel",
        ' while Label4, Label5 and Label6 in the same box keep generic Names. In the bar box, all
        ' four captions, DescriptionLabel2 to 5, have Names of that column-based form.
        Me.DescriptionLabel6.Name = "G1_Impresora_TicMesaLabel"
        Me.DescriptionLabel6.Size = New System.Drawing.Size(119, 15)
        Me.DescriptionLabel6.TabIndex = 1
        Me.DescriptionLabel6.Text = "Impresora Fras Sim"
        '
        'SectionGroupBox1
        '
        Me.SectionGroupBox1.BackColor = System.Drawing.Color.White
        Me.SectionGroupBox1.Controls.Add(Me.G1_Diseno_Comprobante_TicBarra)
        Me.SectionGroupBox1.Controls.Add(Me.G1_Diseno_TicBarra)
        Me.SectionGroupBox1.Controls.Add(Me.G1_Impresora_Comprobante_TicBarra)
        Me.SectionGroupBox1.Controls.Add(Me.G1_Impresora_TicBarra)
        Me.SectionGroupBox1.Controls.Add(Me.G1_Ticket_Barra)
        Me.SectionGroupBox1.Controls.Add(Me.ClickButton8)
        Me.SectionGroupBox1.Controls.Add(Me.ClickButton5)
        Me.SectionGroupBox1.Controls.Add(Me.ClickButton3)
        Me.SectionGroupBox1.Controls.Add(Me.ClickButton4)
        Me.SectionGroupBox1.Controls.Add(Me.SearchButton12)
        Me.SectionGroupBox1.Controls.Add(Me.LinkedLabel12)
        Me.SectionGroupBox1.Controls.Add(Me.SearchButton11)
        Me.SectionGroupBox1.Controls.Add(Me.LinkedLabel11)
        Me.SectionGroupBox1.Controls.Add(Me.DescriptionLabel2)
        Me.SectionGroupBox1.Controls.Add(Me.DescriptionLabel3)
        Me.SectionGroupBox1.Controls.Add(Me.DescriptionLabel4)
        Me.SectionGroupBox1.Controls.Add(Me.DescriptionLabel5)
        Me.SectionGroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroupBox1.Location = New System.Drawing.Point(13, 130)
        Me.SectionGroupBox1.Name = "GroupBoxG1_TicketBarra"
        Me.SectionGroupBox1.Size = New System.Drawing.Size(566, 171)
        Me.SectionGroupBox1.TabIndex = 1
        Me.SectionGroupBox1.TabStop = False
        ' Every bound control on this page has a field and column name beginning with G1_, and the
        ' captions of the two section boxes name the ticket kind each one configures.
        Me.SectionGroupBox1.Text = "Configuración Tickets Barra"
        '
        'G1_Diseno_Comprobante_TicBarra
        '
        Me.G1_Diseno_Comprobante_TicBarra.BackColor = System.Drawing.Color.WhiteSmoke
        Me.G1_Diseno_Comprobante_TicBarra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G1_Diseno_Comprobante_TicBarra.Cfg01_ControlEnlace = Nothing
        Me.G1_Diseno_Comprobante_TicBarra.cfg02_TablaLectura = Nothing
        Me.G1_Diseno_Comprobante_TicBarra.cfg03_ColumnaLectura = Nothing
        Me.G1_Diseno_Comprobante_TicBarra.cfg04_ColumnaMostrar = Nothing
        Me.G1_Diseno_Comprobante_TicBarra.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "G1_Diseno_Comprobante_TicBarra", True))
        Me.G1_Diseno_Comprobante_TicBarra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The receipt design row here sits at y 139, one pixel above its TicMesa counterpart at
        ' 140. The click buttons on that row (ClickButton3 and ClickButton8) are at 139 as well.
        Me.G1_Diseno_Comprobante_TicBarra.Location = New System.Drawing.Point(216, 139)
        Me.G1_Diseno_Comprobante_TicBarra.Name = "G1_Diseno_Comprobante_TicBarra"
        Me.G1_Diseno_Comprobante_TicBarra.Size = New System.Drawing.Size(170, 21)
        Me.G1_Diseno_Comprobante_TicBarra.TabIndex = 113
        Me.G1_Diseno_Comprobante_TicBarra.UseMnemonic = False
        '
        'G1_Diseno_TicBarra
        '
        Me.G1_Diseno_TicBarra.BackColor = System.Drawing.Color.WhiteSmoke
        Me.G1_Diseno_TicBarra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G1_Diseno_TicBarra.Cfg01_ControlEnlace = Nothing
        Me.G1_Diseno_TicBarra.cfg02_TablaLectura = Nothing
        Me.G1_Diseno_TicBarra.cfg03_ColumnaLectura = Nothing
        Me.G1_Diseno_TicBarra.cfg04_ColumnaMostrar = Nothing
        Me.G1_Diseno_TicBarra.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "G1_Diseno_TicBarra", True))
        Me.G1_Diseno_TicBarra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Diseno_TicBarra.Location = New System.Drawing.Point(216, 110)
        Me.G1_Diseno_TicBarra.Name = "G1_Diseno_TicBarra"
        Me.G1_Diseno_TicBarra.Size = New System.Drawing.Size(170, 21)
        Me.G1_Diseno_TicBarra.TabIndex = 113
        Me.G1_Diseno_TicBarra.UseMnemonic = False
        '
        'G1_Impresora_Comprobante_TicBarra
        '
        Me.G1_Impresora_Comprobante_TicBarra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Impresora_Comprobante_TicBarra", True))
        Me.G1_Impresora_Comprobante_TicBarra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Impresora_Comprobante_TicBarra.Location = New System.Drawing.Point(216, 80)
        Me.G1_Impresora_Comprobante_TicBarra.Name = "G1_Impresora_Comprobante_TicBarra"
        Me.G1_Impresora_Comprobante_TicBarra.Size = New System.Drawing.Size(48, 22)
        Me.G1_Impresora_Comprobante_TicBarra.TabIndex = 113
        Me.G1_Impresora_Comprobante_TicBarra.Value = Nothing
        '
        'G1_Impresora_TicBarra
        '
        Me.G1_Impresora_TicBarra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Impresora_TicBarra", True))
        Me.G1_Impresora_TicBarra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Impresora_TicBarra.Location = New System.Drawing.Point(216, 52)
        Me.G1_Impresora_TicBarra.Name = "G1_Impresora_TicBarra"
        Me.G1_Impresora_TicBarra.Size = New System.Drawing.Size(48, 22)
        Me.G1_Impresora_TicBarra.TabIndex = 113
        Me.G1_Impresora_TicBarra.Value = Nothing
        '
        'G1_Ticket_Barra
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.G1_Ticket_Barra.Appearance = Appearance6
        Me.G1_Ticket_Barra.BackColor = System.Drawing.Color.Transparent
        Me.G1_Ticket_Barra.BitAsociado = 0
        Me.G1_Ticket_Barra.BloquearEdicion = False
        Me.G1_Ticket_Barra.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        ' G1_Ticket_Barra binds CheckedValue to its own column, separate from G1_Ticket_Mesa.
        ' Nothing in this method enables or disables the rest of either box from these switches.
        Me.G1_Ticket_Barra.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.DataBindingSource, "G1_Ticket_Barra", True))
        Me.G1_Ticket_Barra.Location = New System.Drawing.Point(15, 27)
        Me.G1_Ticket_Barra.Name = "G1_Ticket_Barra"
        Me.G1_Ticket_Barra.Size = New System.Drawing.Size(216, 20)
        Me.G1_Ticket_Barra.TabIndex = 113
        Me.G1_Ticket_Barra.Text = "Realizar Tickets de Barra"
        '
        'ClickButton8
        '
        Me.ClickButton8.CausesValidation = False
        Me.ClickButton8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' ClickButton8, like ClickButton5, ClickButton6 and ClickButton7, uses the resource
        ' Image52 and no caption. The four image buttons and the four "..." buttons together make
        ' up the eight TellaNoBotonClick controls on this page.
        Me.ClickButton8.Image = My.Resources.Resources.Image52
        Me.ClickButton8.Location = New System.Drawing.Point(439, 139)
        ' The bar box pairs its buttons the same way. ClickButton4 and ClickButton5
        ' ("TellaNoBotonBuscador31" and "TellaNoBotonBuscador31Borrar") sit on the ticket design row at
        ' y 110. ClickButton3 and ClickButton8 ("TellaNoBotonBuscador30" and
        ' "TellaNoBotonBuscador30Borrar") sit on the receipt design row at y 139.
        Me.ClickButton8.Name = "TellaNoBotonBuscador30Borrar"
        Me.ClickButton8.Size = New System.Drawing.Size(35, 21)
        Me.ClickButton8.TabIndex = 415
        Me.ClickButton8.TabStop = False
        Me.ClickButton8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClickButton8.UseVisualStyleBackColor = True
        '
        'ClickButton5
        '
        Me.ClickButton5.CausesValidation = False
        Me.ClickButton5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton5.Image = My.Resources.Resources.Image52
        Me.ClickButton5.Location = New System.Drawing.Point(439, 110)
        Me.ClickButton5.Name = "TellaNoBotonBuscador31Borrar"
        Me.ClickButton5.Size = New System.Drawing.Size(35, 21)
        Me.ClickButton5.TabIndex = 414
        Me.ClickButton5.TabStop = False
        Me.ClickButton5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClickButton5.UseVisualStyleBackColor = True
        '
        'ClickButton3
        '
        Me.ClickButton3.CausesValidation = False
        Me.ClickButton3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The "..." click buttons start at x 392 and the image buttons at 439, so each design row
        ' reads value, "..." button, image button from left to right, with 6 pixels between value
        ' and "..." and 6 between the two buttons.
        Me.ClickButton3.Location = New System.Drawing.Point(392, 139)
        Me.ClickButton3.Name = "TellaNoBotonBuscador30"
        Me.ClickButton3.Size = New System.Drawing.Size(41, 21)
        Me.ClickButton3.TabIndex = 92
        Me.ClickButton3.TabStop = False
        Me.ClickButton3.Text = "..."
        Me.ClickButton3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClickButton3.UseVisualStyleBackColor = True
        '
        'ClickButton4
        '
        Me.ClickButton4.CausesValidation = False
        Me.ClickButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton4.Location = New System.Drawing.Point(392, 110)
        Me.ClickButton4.Name = "TellaNoBotonBuscador31"
        Me.ClickButton4.Size = New System.Drawing.Size(41, 21)
        Me.ClickButton4.TabIndex = 91
        Me.ClickButton4.TabStop = False
        Me.ClickButton4.Text = "..."
        Me.ClickButton4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClickButton4.UseVisualStyleBackColor = True
        '
        'SearchButton12
        '
        Me.SearchButton12.CausesValidation = False
        Me.SearchButton12.Cfg01_ControlEnlace = Nothing
        Me.SearchButton12.Cfg02_TablaSQL = Nothing
        Me.SearchButton12.Cfg03_ColumnasSQL = "*"
        Me.SearchButton12.Cfg04_WhereSQL = ""
        Me.SearchButton12.Cfg05_OrderBySQL = ""
        Me.SearchButton12.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' SearchButton12 and LinkedLabel12 sit at y 81, one pixel below the receipt printer editor
        ' at 80. Every lookup button and linked label in these boxes has the same one-pixel offset
        ' from its editor, for example 53 against 52 on the printer row.
        Me.SearchButton12.Location = New System.Drawing.Point(271, 81)
        Me.SearchButton12.Name = "ImpComBarraBuscar"
        Me.SearchButton12.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton12.TabIndex = 86
        Me.SearchButton12.TabStop = False
        Me.SearchButton12.Text = "..."
        Me.SearchButton12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton12.UseVisualStyleBackColor = True
        '
        'LinkedLabel12
        '
        Me.LinkedLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel12.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel12.cfg02_TablaLectura = Nothing
        Me.LinkedLabel12.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel12.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel12.Location = New System.Drawing.Point(318, 81)
        Me.LinkedLabel12.Name = "LblImpComBarra"
        Me.LinkedLabel12.Size = New System.Drawing.Size(239, 21)
        Me.LinkedLabel12.TabIndex = 85
        Me.LinkedLabel12.UseMnemonic = False
        '
        'SearchButton11
        '
        Me.SearchButton11.CausesValidation = False
        Me.SearchButton11.Cfg01_ControlEnlace = Nothing
        Me.SearchButton11.Cfg02_TablaSQL = Nothing
        Me.SearchButton11.Cfg03_ColumnasSQL = "*"
        Me.SearchButton11.Cfg04_WhereSQL = ""
        Me.SearchButton11.Cfg05_OrderBySQL = ""
        Me.SearchButton11.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton11.Location = New System.Drawing.Point(271, 53)
        Me.SearchButton11.Name = "ImpBarraBuscar"
        Me.SearchButton11.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton11.TabIndex = 84
        Me.SearchButton11.TabStop = False
        Me.SearchButton11.Text = "..."
        Me.SearchButton11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton11.UseVisualStyleBackColor = True
        '
        'LinkedLabel11
        '
        Me.LinkedLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel11.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel11.cfg02_TablaLectura = Nothing
        Me.LinkedLabel11.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel11.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel11.Location = New System.Drawing.Point(318, 53)
        Me.LinkedLabel11.Name = "LblImpBarra"
        Me.LinkedLabel11.Size = New System.Drawing.Size(239, 21)
        Me.LinkedLabel11.TabIndex = 83
        Me.LinkedLabel11.UseMnemonic = False
        '
        'DescriptionLabel2
        '
        Me.DescriptionLabel2.AutoSize = True
        Me.DescriptionLabel2.BackColor = System.Drawing.Color.Transparent
        ' The four captions sit at y 56, 84, 113 and 143, three or four pixels below their rows at
        ' 52, 80, 110 and 139. This lines up the 15-pixel text with the 21- and 22-pixel controls.
        Me.DescriptionLabel2.Location = New System.Drawing.Point(12, 143)
        Me.DescriptionLabel2.Name = "G1_Diseno_Comprobante_TicBarraLabel"
        Me.DescriptionLabel2.Size = New System.Drawing.Size(126, 15)
        Me.DescriptionLabel2.TabIndex = 8
        Me.DescriptionLabel2.Text = "Diseño Comprobante"
        '
        'DescriptionLabel3
        '
        Me.DescriptionLabel3.AutoSize = True
        Me.DescriptionLabel3.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel3.Location = New System.Drawing.Point(12, 84)
        Me.DescriptionLabel3.Name = "G1_Impresora_Comprobante_TicBarraLabel"
        Me.DescriptionLabel3.Size = New System.Drawing.Size(146, 15)
        Me.DescriptionLabel3.TabIndex = 6
        Me.DescriptionLabel3.Text = "Impresora Comprobante"
        '
        'DescriptionLabel4
        '
        Me.DescriptionLabel4.AutoSize = True
        Me.DescriptionLabel4.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel4.Location = New System.Drawing.Point(12, 113)
        Me.DescriptionLabel4.Name = "G1_Diseno_TicBarraLabel"
        Me.DescriptionLabel4.Size = New System.Drawing.Size(108, 15)
        Me.DescriptionLabel4.TabIndex = 4
        Me.DescriptionLabel4.Text = "Diseño de Tickets"
        '
        'DescriptionLabel5
        '
        Me.DescriptionLabel5.AutoSize = True
        Me.DescriptionLabel5.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel5.Location = New System.Drawing.Point(12, 56)
        Me.DescriptionLabel5.Name = "G1_Impresora_TicBarraLabel"
        Me.DescriptionLabel5.Size = New System.Drawing.Size(119, 15)
        Me.DescriptionLabel5.TabIndex = 2
        Me.DescriptionLabel5.Text = "Impresora Fras Sim"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.G1_Num_Perfil_DepArt)
        Me.GroupBox4.Controls.Add(Me.SearchButton10)
        Me.GroupBox4.Controls.Add(Me.LinkedLabel10)
        Me.GroupBox4.Controls.Add(Me.DescriptionLabel1)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 29)
        Me.GroupBox4.MaximumSize = New System.Drawing.Size(875, 151)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(565, 86)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        ' The caption "Grupo de Trabajo 1" is fixed text, and this box holds the only profile
        ' setting on the page.
        Me.GroupBox4.Text = "Grupo de Trabajo 1"
        '
        'G1_Num_Perfil_DepArt
        '
        Me.G1_Num_Perfil_DepArt.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "G1_Num_Perfil_DepArt", True))
        Me.G1_Num_Perfil_DepArt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1_Num_Perfil_DepArt.Location = New System.Drawing.Point(172, 24)
        Me.G1_Num_Perfil_DepArt.Name = "G1_Num_Perfil_DepArt"
        Me.G1_Num_Perfil_DepArt.Size = New System.Drawing.Size(57, 22)
        Me.G1_Num_Perfil_DepArt.TabIndex = 109
        Me.G1_Num_Perfil_DepArt.Value = Nothing
        '
        'SearchButton10
        '
        Me.SearchButton10.CausesValidation = False
        Me.SearchButton10.Cfg01_ControlEnlace = Nothing
        Me.SearchButton10.Cfg02_TablaSQL = Nothing
        Me.SearchButton10.Cfg03_ColumnasSQL = "*"
        Me.SearchButton10.Cfg04_WhereSQL = ""
        Me.SearchButton10.Cfg05_OrderBySQL = ""
        Me.SearchButton10.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The gap from editor to button is 11 pixels here (172 plus 57 is 229, and the button is
        ' at 240), instead of the 7 used on the other rows.
        Me.SearchButton10.Location = New System.Drawing.Point(240, 25)
        Me.SearchButton10.Name = "PerfilBuscar"
        Me.SearchButton10.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton10.TabIndex = 84
        Me.SearchButton10.TabStop = False
        Me.SearchButton10.Text = "..."
        Me.SearchButton10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton10.UseVisualStyleBackColor = True
        '
        'LinkedLabel10
        '
        Me.LinkedLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkedLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkedLabel10.Cfg01_ControlEnlace = Nothing
        Me.LinkedLabel10.cfg02_TablaLectura = Nothing
        Me.LinkedLabel10.cfg03_ColumnaLectura = Nothing
        Me.LinkedLabel10.cfg04_ColumnaMostrar = Nothing
        Me.LinkedLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkedLabel10.Location = New System.Drawing.Point(289, 25)
        Me.LinkedLabel10.Name = "LblPerfil"
        Me.LinkedLabel10.Size = New System.Drawing.Size(260, 21)
        Me.LinkedLabel10.TabIndex = 83
        Me.LinkedLabel10.UseMnemonic = False
        '
        'DescriptionLabel1
        '
        Me.DescriptionLabel1.AutoSize = True
        Me.DescriptionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel1.Location = New System.Drawing.Point(6, 28)
        Me.DescriptionLabel1.Name = "G1_Num_Perfil_DepArtLabel"
        Me.DescriptionLabel1.Size = New System.Drawing.Size(133, 15)
        Me.DescriptionLabel1.TabIndex = 4
        Me.DescriptionLabel1.Text = "Código Perfil Artículos"
        '
        'MainTabControl
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance18
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Default
        ' Anchored to all four edges, the tab control keeps its distances to PanelPpal's edges
        ' when the panel resizes. At the panel's 956 by 656 it spans x 3 to 953 and y 105 to 644,
        ' keeping 3 pixels on the right and 12 at the bottom, and it grows by however much the
        ' panel grows.
        Me.MainTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance19
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance1
        ' The shared controls page is added first and assigned as SharedControlsPage below. This
        ' method puts no controls on it, so no control appears on both tabs.
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        ' The tab control's font, Microsoft Sans Serif 8.25 regular, is what the tab captions use.
        ' The group boxes on the pages set their own Arial fonts.
        Me.MainTabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(3, 105)
        ' The runtime Name "TellaNoPestanya1" differs from the field MainTabControl. A lookup by name
        ' must use the string.
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(950, 539)
        Me.MainTabControl.TabIndex = 30
        ' Each tab is tied to its page before AddRange. "Datos Generales" shows the first page
        ' with the nine-row grid, and "Parámetros" shows the second with the G1_ settings. Listing
        ' the tabs in the other order would swap their positions in the tab row, not their pages.
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Parámetros"
        ' AddRange adds both tabs in one call while the control is still in initialization and
        ' layout suspension, so the tab row is measured once when those modes end.
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        ' TabStop False keeps the tab strip out of Tab-key navigation. TextRenderingMode GDI
        ' selects GDI rather than GDI+ for drawing the captions.
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(946, 513)
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(167, 21)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Terminal"
        '
        'TerminalBuscar
        '
        Me.TerminalBuscar.CausesValidation = False
        ' TerminalBuscar has the same lookup settings as the other search buttons. Its TabIndex of
        ' 80 is below the Terminal editor's 84, but with TabStop False the Tab key skips it
        ' anyway.
        Me.TerminalBuscar.Cfg01_ControlEnlace = Nothing
        Me.TerminalBuscar.Cfg02_TablaSQL = Nothing
        Me.TerminalBuscar.Cfg03_ColumnasSQL = "*"
        Me.TerminalBuscar.Cfg04_WhereSQL = ""
        Me.TerminalBuscar.Cfg05_OrderBySQL = ""
        Me.TerminalBuscar.Cfg06_Enlazado_A_Clave = False
        Me.TerminalBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalBuscar.Location = New System.Drawing.Point(307, 18)
        Me.TerminalBuscar.Name = "TerminalBuscar"
        Me.TerminalBuscar.Size = New System.Drawing.Size(41, 21)
        Me.TerminalBuscar.TabIndex = 80
        Me.TerminalBuscar.TabStop = False
        Me.TerminalBuscar.Text = "..."
        Me.TerminalBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalBuscar.UseVisualStyleBackColor = True
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataBindingSource, "Terminal", True))
        ' Terminal sets no font, so it inherits Panel1's Arial 8.25 regular, while TerminalLabel
        ' sets Arial 9 bold. The row runs: label at 167, editor from 233 to 297, button from 307
        ' to 348, and Descripcion from 358 to 777.
        Me.Terminal.Location = New System.Drawing.Point(233, 18)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(64, 21)
        Me.Terminal.TabIndex = 84
        Me.Terminal.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.Terminal)
        Me.Panel1.Controls.Add(Me.TerminalBuscar)
        Me.Panel1.Controls.Add(Me.TerminalLabel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(6, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(947, 58)
        Me.Panel1.TabIndex = 31
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion.Location = New System.Drawing.Point(358, 18)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(419, 21)
        Me.Descripcion.TabIndex = 91
        Me.Descripcion.UseMnemonic = False
        '
        'HandyTabletConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(956, 656)
        ' The form font, Microsoft Sans Serif 8.25 bold, reaches only controls that set no font
        ' and whose parents set none. Panel1, the tab control and every group box set their own,
        ' so most visible controls take their font from those parents or from their own setting.
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The form's runtime Name "FormConfigWinHandy" differs from the class name
        ' HandyTabletConfigForm, so a search for this form by Name has to use that string.
        Me.Name = "FormConfigWinHandy"
        ' The resume calls run in the same order as the suspends at the top. Each
        ' ResumeLayout(False) re-enables layout without forcing a pass. The PerformLayout that
        ' follows for GroupBox1, GroupBox7, both section boxes, GroupBox4 and Panel1 then lays out
        ' each of those containers once, with all its children in place.
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        ' The EndInit calls follow their parent's ResumeLayout and mirror the BeginInit order. The
        ' binding source ends initialization right after Camarero_Obligatorio9 and one line before
        ' the DataSet's own EndInit.
        CType(Me.Camarero_Obligatorio9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigHandyTablet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.G1_Salon5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1_Salon4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1_Salon3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1_Salon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1_Salon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionGroupBox2.ResumeLayout(False)
        Me.SectionGroupBox2.PerformLayout()
        CType(Me.G1_Impresora_Comprobante_TicMesa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1_Impresora_TicMesa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionGroupBox1.ResumeLayout(False)
        Me.SectionGroupBox1.PerformLayout()
        CType(Me.G1_Impresora_Comprobante_TicBarra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1_Impresora_TicBarra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.G1_Num_Perfil_DepArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        ' The tab control ends initialization before its layout resumes. At the top, by contrast,
        ' it entered initialization before its layout was suspended.
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        ' The form resumes last without a forced pass, so its first full layout comes on the next
        ' layout request, such as when it is shown.
        Me.ResumeLayout(False)

    End Sub

End Class
