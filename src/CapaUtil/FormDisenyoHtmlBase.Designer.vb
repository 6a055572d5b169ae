<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDisenyoHtmlBase
    Inherits CapaUtil.FormBaseVisual

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDisenyoHtmlBase))
        Me.enlaceHtml = New CapaUtil.TellaNoBotonClick()
        Me.leftAling = New System.Windows.Forms.CheckBox()
        Me.centerAling = New System.Windows.Forms.CheckBox()
        Me.rightAlign = New System.Windows.Forms.CheckBox()
        Me.fontComboBox = New System.Windows.Forms.ComboBox()
        Me.bold = New System.Windows.Forms.CheckBox()
        Me.italic = New System.Windows.Forms.CheckBox()
        Me.clearFormat = New CapaUtil.TellaNoBotonClick()
        Me.underline = New System.Windows.Forms.CheckBox()
        Me.fontSize = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.justifyAlign = New System.Windows.Forms.CheckBox()
        Me.textColor = New CapaUtil.TellaNoBotonClick()
        Me.backgroundColor = New CapaUtil.TellaNoBotonClick()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.bUL = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.bOL = New System.Windows.Forms.CheckBox()
        Me.insertarCampoAsociado = New CapaUtil.TellaNoBotonClick()
        Me.btnSalir = New CapaUtil.TellaNoBotonClick()
        Me.btnGuardar = New CapaUtil.TellaNoBotonClick()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ayuda = New CapaUtil.TellaNoBotonClick()
        Me.ColorDialogFondo = New System.Windows.Forms.ColorDialog()
        Me.ColorDialogTexto = New System.Windows.Forms.ColorDialog()
        Me.GrupBoxMensaje = New System.Windows.Forms.GroupBox()
        Me.htmlEditor = New CapaUtil.BdpWebBrowser()
        Me.GroupBoxInicio = New System.Windows.Forms.GroupBox()
        Me.GroupBoxFormato = New System.Windows.Forms.GroupBox()
        Me.GroupBoxInsertar = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnSeparadorHorizontal = New CapaUtil.TellaNoBotonClick()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GrupBoxMensaje.SuspendLayout()
        Me.GroupBoxInicio.SuspendLayout()
        Me.GroupBoxFormato.SuspendLayout()
        Me.GroupBoxInsertar.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBoxInsertar)
        Me.PanelPpal.Controls.Add(Me.GrupBoxMensaje)
        Me.PanelPpal.Controls.Add(Me.GroupBoxInicio)
        Me.PanelPpal.Controls.Add(Me.GroupBoxFormato)
        Me.PanelPpal.Size = New System.Drawing.Size(786, 609)
        '
        'enlaceHtml
        '
        Me.enlaceHtml.CausesValidation = False
        Me.enlaceHtml.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.enlaceHtml.ForeColor = System.Drawing.Color.Navy
        Me.enlaceHtml.Location = New System.Drawing.Point(95, 8)
        Me.enlaceHtml.Margin = New System.Windows.Forms.Padding(4)
        Me.enlaceHtml.Name = "enlaceHtml"
        Me.enlaceHtml.Size = New System.Drawing.Size(28, 26)
        Me.enlaceHtml.TabIndex = 51
        Me.enlaceHtml.TabStop = False
        Me.enlaceHtml.Text = "A"
        Me.enlaceHtml.UseVisualStyleBackColor = True
        '
        'leftAling
        '
        Me.leftAling.Appearance = System.Windows.Forms.Appearance.Button
        Me.leftAling.AutoSize = True
        Me.leftAling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leftAling.Image = My.Resources.Resources.old_ico_left_p
        Me.leftAling.Location = New System.Drawing.Point(158, 8)
        Me.leftAling.Margin = New System.Windows.Forms.Padding(4)
        Me.leftAling.Name = "leftAling"
        Me.leftAling.Size = New System.Drawing.Size(24, 24)
        Me.leftAling.TabIndex = 46
        Me.leftAling.UseVisualStyleBackColor = True
        '
        'centerAling
        '
        Me.centerAling.Appearance = System.Windows.Forms.Appearance.Button
        Me.centerAling.AutoSize = True
        Me.centerAling.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.centerAling.Image = My.Resources.Resources.old_ico_center_p
        Me.centerAling.Location = New System.Drawing.Point(185, 8)
        Me.centerAling.Margin = New System.Windows.Forms.Padding(4)
        Me.centerAling.Name = "centerAling"
        Me.centerAling.Size = New System.Drawing.Size(24, 24)
        Me.centerAling.TabIndex = 47
        Me.centerAling.UseVisualStyleBackColor = True
        '
        'rightAlign
        '
        Me.rightAlign.Appearance = System.Windows.Forms.Appearance.Button
        Me.rightAlign.AutoSize = True
        Me.rightAlign.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.rightAlign.Image = My.Resources.Resources.old_ico_right_p
        Me.rightAlign.Location = New System.Drawing.Point(212, 8)
        Me.rightAlign.Margin = New System.Windows.Forms.Padding(4)
        Me.rightAlign.Name = "rightAlign"
        Me.rightAlign.Size = New System.Drawing.Size(24, 24)
        Me.rightAlign.TabIndex = 48
        Me.rightAlign.UseVisualStyleBackColor = True
        '
        'fontComboBox
        '
        Me.fontComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fontComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fontComboBox.FormattingEnabled = True
        Me.fontComboBox.Items.AddRange(New Object() {"Arial", "Calibri", "Cambria", "Segoe UI", "Courier New", "Georgia", "Times New Roman", "Trebuchet MS", "Verdana", "Tahoma", "Microsoft Sans Serif"})
        Me.fontComboBox.Location = New System.Drawing.Point(8, 42)
        Me.fontComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.fontComboBox.Name = "fontComboBox"
        Me.fontComboBox.Size = New System.Drawing.Size(144, 21)
        Me.fontComboBox.TabIndex = 43
        '
        'bold
        '
        Me.bold.Appearance = System.Windows.Forms.Appearance.Button
        Me.bold.AutoSize = True
        Me.bold.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.bold.Location = New System.Drawing.Point(9, 8)
        Me.bold.Margin = New System.Windows.Forms.Padding(4)
        Me.bold.Name = "bold"
        Me.bold.Size = New System.Drawing.Size(27, 26)
        Me.bold.TabIndex = 40
        Me.bold.Text = "N"
        Me.bold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bold.UseVisualStyleBackColor = True
        '
        'italic
        '
        Me.italic.Appearance = System.Windows.Forms.Appearance.Button
        Me.italic.AutoSize = True
        Me.italic.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.italic.Location = New System.Drawing.Point(38, 8)
        Me.italic.Margin = New System.Windows.Forms.Padding(4)
        Me.italic.Name = "italic"
        Me.italic.Size = New System.Drawing.Size(26, 26)
        Me.italic.TabIndex = 41
        Me.italic.Text = "I "
        Me.italic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.italic.UseVisualStyleBackColor = True
        '
        'clearFormat
        '
        Me.clearFormat.CausesValidation = False
        Me.clearFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearFormat.Image = My.Resources.Resources.old_ico_clearformat_p
        Me.clearFormat.Location = New System.Drawing.Point(124, 8)
        Me.clearFormat.Margin = New System.Windows.Forms.Padding(4)
        Me.clearFormat.Name = "clearFormat"
        Me.clearFormat.Size = New System.Drawing.Size(28, 26)
        Me.clearFormat.TabIndex = 45
        Me.clearFormat.TabStop = False
        Me.clearFormat.UseVisualStyleBackColor = True
        '
        'underline
        '
        Me.underline.Appearance = System.Windows.Forms.Appearance.Button
        Me.underline.AutoSize = True
        Me.underline.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline)
        Me.underline.Location = New System.Drawing.Point(66, 8)
        Me.underline.Margin = New System.Windows.Forms.Padding(4)
        Me.underline.Name = "underline"
        Me.underline.Size = New System.Drawing.Size(27, 26)
        Me.underline.TabIndex = 42
        Me.underline.Text = "U"
        Me.underline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.underline.UseVisualStyleBackColor = True
        '
        'fontSize
        '
        Me.fontSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fontSize.FormattingEnabled = True
        Me.fontSize.Items.AddRange(New Object() {"8", "10", "12", "18", "24", "36", "48"})
        Me.fontSize.Location = New System.Drawing.Point(158, 42)
        Me.fontSize.Margin = New System.Windows.Forms.Padding(4)
        Me.fontSize.Name = "fontSize"
        Me.fontSize.Size = New System.Drawing.Size(105, 21)
        Me.fontSize.TabIndex = 44
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.enlaceHtml)
        Me.Panel1.Controls.Add(Me.justifyAlign)
        Me.Panel1.Controls.Add(Me.leftAling)
        Me.Panel1.Controls.Add(Me.centerAling)
        Me.Panel1.Controls.Add(Me.rightAlign)
        Me.Panel1.Controls.Add(Me.fontComboBox)
        Me.Panel1.Controls.Add(Me.bold)
        Me.Panel1.Controls.Add(Me.italic)
        Me.Panel1.Controls.Add(Me.clearFormat)
        Me.Panel1.Controls.Add(Me.underline)
        Me.Panel1.Controls.Add(Me.fontSize)
        Me.Panel1.Location = New System.Drawing.Point(12, 26)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(269, 72)
        Me.Panel1.TabIndex = 44
        '
        'justifyAlign
        '
        Me.justifyAlign.Appearance = System.Windows.Forms.Appearance.Button
        Me.justifyAlign.AutoSize = True
        Me.justifyAlign.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.justifyAlign.Image = My.Resources.Resources.old_ico_justify_p
        Me.justifyAlign.Location = New System.Drawing.Point(239, 8)
        Me.justifyAlign.Margin = New System.Windows.Forms.Padding(4)
        Me.justifyAlign.Name = "justifyAlign"
        Me.justifyAlign.Size = New System.Drawing.Size(24, 24)
        Me.justifyAlign.TabIndex = 49
        Me.justifyAlign.UseVisualStyleBackColor = True
        '
        'textColor
        '
        Me.textColor.CausesValidation = False
        Me.textColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textColor.Location = New System.Drawing.Point(7, 8)
        Me.textColor.Margin = New System.Windows.Forms.Padding(4)
        Me.textColor.Name = "textColor"
        Me.textColor.Size = New System.Drawing.Size(30, 24)
        Me.textColor.TabIndex = 41
        Me.textColor.TabStop = False
        Me.textColor.Text = "A"
        Me.textColor.UseVisualStyleBackColor = True
        '
        'backgroundColor
        '
        Me.backgroundColor.CausesValidation = False
        Me.backgroundColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backgroundColor.Location = New System.Drawing.Point(7, 41)
        Me.backgroundColor.Margin = New System.Windows.Forms.Padding(4)
        Me.backgroundColor.Name = "backgroundColor"
        Me.backgroundColor.Size = New System.Drawing.Size(30, 24)
        Me.backgroundColor.TabIndex = 42
        Me.backgroundColor.TabStop = False
        Me.backgroundColor.Text = "F"
        Me.backgroundColor.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.textColor)
        Me.Panel2.Controls.Add(Me.backgroundColor)
        Me.Panel2.Location = New System.Drawing.Point(287, 26)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(44, 72)
        Me.Panel2.TabIndex = 45
        '
        'bUL
        '
        Me.bUL.Appearance = System.Windows.Forms.Appearance.Button
        Me.bUL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bUL.Image = My.Resources.Resources.old_ico_ul
        Me.bUL.Location = New System.Drawing.Point(8, 7)
        Me.bUL.Margin = New System.Windows.Forms.Padding(4)
        Me.bUL.Name = "bUL"
        Me.bUL.Size = New System.Drawing.Size(29, 25)
        Me.bUL.TabIndex = 29
        Me.bUL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bUL.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.bUL)
        Me.Panel3.Controls.Add(Me.bOL)
        Me.Panel3.Location = New System.Drawing.Point(337, 26)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(44, 72)
        Me.Panel3.TabIndex = 46
        '
        'bOL
        '
        Me.bOL.Appearance = System.Windows.Forms.Appearance.Button
        Me.bOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bOL.Image = My.Resources.Resources.old_ico_ol
        Me.bOL.Location = New System.Drawing.Point(8, 41)
        Me.bOL.Margin = New System.Windows.Forms.Padding(4)
        Me.bOL.Name = "bOL"
        Me.bOL.Size = New System.Drawing.Size(29, 24)
        Me.bOL.TabIndex = 30
        Me.bOL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bOL.UseVisualStyleBackColor = True
        '
        'insertarCampoAsociado
        '
        Me.insertarCampoAsociado.CausesValidation = False
        Me.insertarCampoAsociado.Image = My.Resources.Resources.old_ico_bd_enlace_32
        Me.insertarCampoAsociado.Location = New System.Drawing.Point(72, 8)
        Me.insertarCampoAsociado.Name = "insertarCampoAsociado"
        Me.insertarCampoAsociado.Size = New System.Drawing.Size(63, 57)
        Me.insertarCampoAsociado.TabIndex = 49
        Me.insertarCampoAsociado.TabStop = False
        Me.insertarCampoAsociado.UseVisualStyleBackColor = True
        '
        'btnSalir
        '
        Me.btnSalir.CausesValidation = False
        Me.btnSalir.Image = My.Resources.ResourcesBase.Esc
        Me.btnSalir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSalir.Location = New System.Drawing.Point(43, 38)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(99, 27)
        Me.btnSalir.TabIndex = 48
        Me.btnSalir.TabStop = False
        Me.btnSalir.Text = "    Salir"
        Me.btnSalir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSalir.UseVisualStyleBackColor = True
        '
        'btnGuardar
        '
        Me.btnGuardar.CausesValidation = False
        Me.btnGuardar.Image = My.Resources.ResourcesBase.F5
        Me.btnGuardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuardar.Location = New System.Drawing.Point(43, 8)
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(99, 27)
        Me.btnGuardar.TabIndex = 47
        Me.btnGuardar.TabStop = False
        Me.btnGuardar.Text = "     Guardar"
        Me.btnGuardar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ayuda)
        Me.Panel4.Controls.Add(Me.btnSalir)
        Me.Panel4.Controls.Add(Me.btnGuardar)
        Me.Panel4.Location = New System.Drawing.Point(9, 26)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(150, 72)
        Me.Panel4.TabIndex = 48
        '
        'ayuda
        '
        Me.ayuda.CausesValidation = False
        Me.ayuda.Image = My.Resources.ResourcesBase.F1
        Me.ayuda.Location = New System.Drawing.Point(8, 8)
        Me.ayuda.Name = "ayuda"
        Me.ayuda.Size = New System.Drawing.Size(32, 57)
        Me.ayuda.TabIndex = 49
        Me.ayuda.TabStop = False
        Me.ayuda.UseVisualStyleBackColor = True
        '
        'GrupBoxMensaje
        '
        Me.GrupBoxMensaje.Controls.Add(Me.htmlEditor)
        Me.GrupBoxMensaje.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GrupBoxMensaje.Location = New System.Drawing.Point(24, 133)
        Me.GrupBoxMensaje.Margin = New System.Windows.Forms.Padding(4)
        Me.GrupBoxMensaje.Name = "GrupBoxMensaje"
        Me.GrupBoxMensaje.Padding = New System.Windows.Forms.Padding(4)
        Me.GrupBoxMensaje.Size = New System.Drawing.Size(739, 462)
        Me.GrupBoxMensaje.TabIndex = 52
        Me.GrupBoxMensaje.TabStop = False
        Me.GrupBoxMensaje.Text = "Texto"
        '
        'htmlEditor
        '
        Me.htmlEditor.AllowNavigation = False
        Me.htmlEditor.AllowWebBrowserDrop = False
        Me.htmlEditor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.htmlEditor.BodyHTML = Nothing
        Me.htmlEditor.ContenidoEditable = True
        Me.htmlEditor.IsDefaultContextMenuEnabled = True
        Me.htmlEditor.Location = New System.Drawing.Point(10, 19)
        Me.htmlEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.htmlEditor.MinimumSize = New System.Drawing.Size(27, 25)
        Me.htmlEditor.Name = "htmlEditor"
        Me.htmlEditor.ScriptErrorsSuppressed = True
        Me.htmlEditor.Scripts = resources.GetString("htmlEditor.Scripts")
        Me.htmlEditor.Size = New System.Drawing.Size(718, 435)
        Me.htmlEditor.TabIndex = 14
        '
        'GroupBoxInicio
        '
        Me.GroupBoxInicio.Controls.Add(Me.Panel4)
        Me.GroupBoxInicio.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxInicio.Location = New System.Drawing.Point(24, 13)
        Me.GroupBoxInicio.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxInicio.Name = "GroupBoxInicio"
        Me.GroupBoxInicio.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxInicio.Size = New System.Drawing.Size(167, 112)
        Me.GroupBoxInicio.TabIndex = 53
        Me.GroupBoxInicio.TabStop = False
        Me.GroupBoxInicio.Text = "Inicio"
        '
        'GroupBoxFormato
        '
        Me.GroupBoxFormato.Controls.Add(Me.Panel2)
        Me.GroupBoxFormato.Controls.Add(Me.Panel3)
        Me.GroupBoxFormato.Controls.Add(Me.Panel1)
        Me.GroupBoxFormato.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxFormato.Location = New System.Drawing.Point(199, 13)
        Me.GroupBoxFormato.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxFormato.Name = "GroupBoxFormato"
        Me.GroupBoxFormato.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxFormato.Size = New System.Drawing.Size(392, 112)
        Me.GroupBoxFormato.TabIndex = 51
        Me.GroupBoxFormato.TabStop = False
        Me.GroupBoxFormato.Text = "Formato"
        '
        'GroupBoxInsertar
        '
        Me.GroupBoxInsertar.Controls.Add(Me.Panel5)
        Me.GroupBoxInsertar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxInsertar.Location = New System.Drawing.Point(599, 13)
        Me.GroupBoxInsertar.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxInsertar.Name = "GroupBoxInsertar"
        Me.GroupBoxInsertar.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxInsertar.Size = New System.Drawing.Size(164, 112)
        Me.GroupBoxInsertar.TabIndex = 51
        Me.GroupBoxInsertar.TabStop = False
        Me.GroupBoxInsertar.Text = "Insertar"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.insertarCampoAsociado)
        Me.Panel5.Controls.Add(Me.btnSeparadorHorizontal)
        Me.Panel5.Location = New System.Drawing.Point(11, 26)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(142, 72)
        Me.Panel5.TabIndex = 46
        '
        'btnSeparadorHorizontal
        '
        Me.btnSeparadorHorizontal.CausesValidation = False
        Me.btnSeparadorHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeparadorHorizontal.Location = New System.Drawing.Point(7, 8)
        Me.btnSeparadorHorizontal.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSeparadorHorizontal.Name = "btnSeparadorHorizontal"
        Me.btnSeparadorHorizontal.Size = New System.Drawing.Size(63, 57)
        Me.btnSeparadorHorizontal.TabIndex = 42
        Me.btnSeparadorHorizontal.TabStop = False
        Me.btnSeparadorHorizontal.Text = "------------"
        Me.btnSeparadorHorizontal.UseVisualStyleBackColor = True
        '
        'FormDisenyoHtmlBase
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(786, 609)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(798, 165)
        Me.Name = "FormDisenyoHtmlBase"
        Me.ShowInTaskbar = False
        Me.Text = "Formulario de diseños html"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GrupBoxMensaje.ResumeLayout(False)
        Me.GroupBoxInicio.ResumeLayout(False)
        Me.GroupBoxFormato.ResumeLayout(False)
        Me.GroupBoxInsertar.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents enlaceHtml As CapaUtil.TellaNoBotonClick
    Private WithEvents leftAling As System.Windows.Forms.CheckBox
    Private WithEvents centerAling As System.Windows.Forms.CheckBox
    Private WithEvents rightAlign As System.Windows.Forms.CheckBox
    Private WithEvents fontComboBox As System.Windows.Forms.ComboBox
    Private WithEvents bold As System.Windows.Forms.CheckBox
    Private WithEvents italic As System.Windows.Forms.CheckBox
    Friend WithEvents clearFormat As CapaUtil.TellaNoBotonClick
    Private WithEvents underline As System.Windows.Forms.CheckBox
    Private WithEvents fontSize As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents justifyAlign As System.Windows.Forms.CheckBox
    Friend WithEvents textColor As CapaUtil.TellaNoBotonClick
    Friend WithEvents backgroundColor As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents bUL As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents bOL As System.Windows.Forms.CheckBox
    Friend WithEvents insertarCampoAsociado As CapaUtil.TellaNoBotonClick
    Friend WithEvents btnSalir As CapaUtil.TellaNoBotonClick
    Friend WithEvents btnGuardar As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ColorDialogFondo As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialogTexto As System.Windows.Forms.ColorDialog
    Friend WithEvents GrupBoxMensaje As System.Windows.Forms.GroupBox
    Friend WithEvents htmlEditor As CapaUtil.BdpWebBrowser
    Friend WithEvents GroupBoxInicio As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxFormato As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxInsertar As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnSeparadorHorizontal As CapaUtil.TellaNoBotonClick
    Friend WithEvents ayuda As CapaUtil.TellaNoBotonClick

End Class
