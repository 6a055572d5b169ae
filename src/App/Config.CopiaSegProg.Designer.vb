<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCopiaSegProg
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnCodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents BtnDirectorio As CapaUtil.TellaNoBotonClick

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChkCopiaAlInicio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCopiaSegProg As CapaDatos.DsCopiaSegProg
    Friend WithEvents chk_CopiaAlCierre As CapaUtil.TellaNoEditorCheck
    Friend WithEvents txt_Ruta As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Confirmar_Copias = New CapaUtil.TellaNoEditorCheck()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCopiaSegProg = New CapaDatos.DsCopiaSegProg()
        Me.OptServidor = New CapaUtil.TellaNoEditorOption()
        Me.BtnDirectorio = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChkCopiaAlInicio = New CapaUtil.TellaNoEditorCheck()
        Me.chk_CopiaAlCierre = New CapaUtil.TellaNoEditorCheck()
        Me.txt_Ruta = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.BtnCodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCopiaSegProg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptServidor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Ruta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(663, 339)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Confirmar_Copias
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Confirmar_Copias.Appearance = Appearance1
        Me.Confirmar_Copias.BackColor = System.Drawing.Color.Transparent
        Me.Confirmar_Copias.BitAsociado = 0
        Me.Confirmar_Copias.BloquearEdicion = False
        Me.Confirmar_Copias.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Confirmar_Copias.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Confirmar_Copias", True))
        Me.Confirmar_Copias.Location = New System.Drawing.Point(47, 220)
        Me.Confirmar_Copias.Name = "Confirmar_Copias"
        Me.Confirmar_Copias.Size = New System.Drawing.Size(436, 20)
        Me.Confirmar_Copias.TabIndex = 90
        Me.Confirmar_Copias.Text = "Pedir Confirmación Antes de Efectuar las Copias de Seguridad"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_CopiasProg"
        Me.ConfigBindingSource.DataSource = Me.DsCopiaSegProg
        '
        'DsCopiaSegProg
        '
        Me.DsCopiaSegProg.DataSetName = "DsCopiaSegProg"
        Me.DsCopiaSegProg.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OptServidor
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        Me.OptServidor.Appearance = Appearance2
        Me.OptServidor.BackColor = System.Drawing.Color.Transparent
        Me.OptServidor.BloquearEdicion = False
        Me.OptServidor.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OptServidor.CheckedIndex = 0
        Me.OptServidor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "RutaEnLocalOServidor", True))
        Me.OptServidor.ItemAppearance = Appearance3
        Me.OptServidor.ItemOrigin = New System.Drawing.Point(0, 3)
        ValueListItem1.DataValue = CType(0US, Short)
        ValueListItem1.DisplayText = "Realizar Copia en Carpeta"
        ValueListItem2.DataValue = CType(1US, Short)
        ValueListItem2.DisplayText = "Mantener Copia en Servidor"
        Me.OptServidor.Items.Add(ValueListItem1)
        Me.OptServidor.Items.Add(ValueListItem2)
        Me.OptServidor.ItemSpacingHorizontal = 50
        Me.OptServidor.Location = New System.Drawing.Point(47, 135)
        Me.OptServidor.Name = "opt_servidor"
        Me.OptServidor.Size = New System.Drawing.Size(437, 22)
        Me.OptServidor.TabIndex = 89
        Me.OptServidor.Text = "Realizar Copia en Carpeta"
        Me.OptServidor.TextIndentation = 5
        '
        'BtnDirectorio
        '
        Me.BtnDirectorio.BackColor = System.Drawing.Color.Transparent
        Me.BtnDirectorio.CausesValidation = False
        Me.BtnDirectorio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirectorio.Location = New System.Drawing.Point(436, 176)
        Me.BtnDirectorio.Name = "btn_directorio"
        Me.BtnDirectorio.Size = New System.Drawing.Size(35, 22)
        Me.BtnDirectorio.TabIndex = 88
        Me.BtnDirectorio.TabStop = False
        Me.BtnDirectorio.Text = "..."
        Me.BtnDirectorio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnDirectorio.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 180)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Directorio"
        '
        'ChkCopiaAlInicio
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.ChkCopiaAlInicio.Appearance = Appearance4
        Me.ChkCopiaAlInicio.BackColor = System.Drawing.Color.Transparent
        Me.ChkCopiaAlInicio.BitAsociado = 0
        Me.ChkCopiaAlInicio.BloquearEdicion = False
        Me.ChkCopiaAlInicio.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkCopiaAlInicio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "CopiaAlInicio", True))
        Me.ChkCopiaAlInicio.Location = New System.Drawing.Point(48, 68)
        Me.ChkCopiaAlInicio.Name = "chk_CopiaAlInicio"
        Me.ChkCopiaAlInicio.Size = New System.Drawing.Size(315, 20)
        Me.ChkCopiaAlInicio.TabIndex = 85
        Me.ChkCopiaAlInicio.Text = "Realizar copia al Inicio de la aplicación"
        '
        'chk_CopiaAlCierre
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.chk_CopiaAlCierre.Appearance = Appearance5
        Me.chk_CopiaAlCierre.BackColor = System.Drawing.Color.Transparent
        Me.chk_CopiaAlCierre.BitAsociado = 0
        Me.chk_CopiaAlCierre.BloquearEdicion = False
        Me.chk_CopiaAlCierre.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_CopiaAlCierre.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "CopiaAlCierre", True))
        Me.chk_CopiaAlCierre.Location = New System.Drawing.Point(48, 94)
        Me.chk_CopiaAlCierre.Name = "chk_CopiaAlCierre"
        Me.chk_CopiaAlCierre.Size = New System.Drawing.Size(315, 20)
        Me.chk_CopiaAlCierre.TabIndex = 84
        Me.chk_CopiaAlCierre.Text = "Realizar copia al Cierre de la aplicación"
        '
        'txt_Ruta
        '
        Me.txt_Ruta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Ruta", True))
        Me.txt_Ruta.Location = New System.Drawing.Point(125, 176)
        Me.txt_Ruta.Name = "txt_Ruta"
        Me.txt_Ruta.Size = New System.Drawing.Size(305, 22)
        Me.txt_Ruta.TabIndex = 83
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(241, 20)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(93, 22)
        Me.Codigo.TabIndex = 82
        Me.Codigo.Value = Nothing
        '
        'BtnCodigoBuscar
        '
        Me.BtnCodigoBuscar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCodigoBuscar.CausesValidation = False
        Me.BtnCodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.BtnCodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.BtnCodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.BtnCodigoBuscar.Cfg04_WhereSQL = ""
        Me.BtnCodigoBuscar.Cfg05_OrderBySQL = ""
        Me.BtnCodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.BtnCodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCodigoBuscar.Location = New System.Drawing.Point(340, 20)
        Me.BtnCodigoBuscar.Name = "btn_CodigoBuscar"
        Me.BtnCodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.BtnCodigoBuscar.TabIndex = 81
        Me.BtnCodigoBuscar.TabStop = False
        Me.BtnCodigoBuscar.Text = "..."
        Me.BtnCodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCodigoBuscar.UseVisualStyleBackColor = False
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.BackColor = System.Drawing.Color.Transparent
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(45, 24)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(115, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código de Terminal"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Confirmar_Copias)
        Me.Panel1.Controls.Add(Me.OptServidor)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Controls.Add(Me.BtnDirectorio)
        Me.Panel1.Controls.Add(Me.BtnCodigoBuscar)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Me.ChkCopiaAlInicio)
        Me.Panel1.Controls.Add(Me.txt_Ruta)
        Me.Panel1.Controls.Add(Me.chk_CopiaAlCierre)
        Me.Panel1.Location = New System.Drawing.Point(72, 58)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(531, 260)
        Me.Panel1.TabIndex = 32
        '
        'FormCopiaSegProg
        '
        Me.ClientSize = New System.Drawing.Size(663, 339)
        Me.Name = "FormCopiaSegProg"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCopiaSegProg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptServidor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Ruta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OptServidor As CapaUtil.TellaNoEditorOption
    Friend WithEvents Confirmar_Copias As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As Panel
End Class
