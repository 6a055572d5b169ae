<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisplayPantalla
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LiteralSubtotalLabelAutoFuente = New Perifericos.LabelAutoFuente()
        Me.ImporteSubTotalLabelAutoFuente = New Perifericos.LabelAutoFuente()
        Me.MonedaTotalLabelAutoFuente = New Perifericos.LabelAutoFuente()
        Me.MonedaUnidadLabelAutoFuente = New Perifericos.LabelAutoFuente()
        Me.PrecioUnitarioLabelAutoFuente = New Perifericos.LabelAutoFuente()
        Me.ConceptoLabelAutoFuente = New Perifericos.LabelAutoFuente()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 78.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LiteralSubtotalLabelAutoFuente, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ImporteSubTotalLabelAutoFuente, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MonedaTotalLabelAutoFuente, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MonedaUnidadLabelAutoFuente, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PrecioUnitarioLabelAutoFuente, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ConceptoLabelAutoFuente, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1022, 80)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'LiteralSubtotalLabelAutoFuente
        '
        Me.LiteralSubtotalLabelAutoFuente.AutoSize = True
        Me.LiteralSubtotalLabelAutoFuente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LiteralSubtotalLabelAutoFuente.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.LiteralSubtotalLabelAutoFuente.Location = New System.Drawing.Point(0, 40)
        Me.LiteralSubtotalLabelAutoFuente.Margin = New System.Windows.Forms.Padding(0)
        Me.LiteralSubtotalLabelAutoFuente.Name = "LiteralSubtotalLabelAutoFuente"
        Me.LiteralSubtotalLabelAutoFuente.Size = New System.Drawing.Size(797, 40)
        Me.LiteralSubtotalLabelAutoFuente.TabIndex = 5
        Me.LiteralSubtotalLabelAutoFuente.Text = "SUBTOTAL"
        Me.LiteralSubtotalLabelAutoFuente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImporteSubTotalLabelAutoFuente
        '
        Me.ImporteSubTotalLabelAutoFuente.AutoSize = True
        Me.ImporteSubTotalLabelAutoFuente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImporteSubTotalLabelAutoFuente.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ImporteSubTotalLabelAutoFuente.Location = New System.Drawing.Point(797, 40)
        Me.ImporteSubTotalLabelAutoFuente.Margin = New System.Windows.Forms.Padding(0)
        Me.ImporteSubTotalLabelAutoFuente.Name = "ImporteSubTotalLabelAutoFuente"
        Me.ImporteSubTotalLabelAutoFuente.Size = New System.Drawing.Size(194, 40)
        Me.ImporteSubTotalLabelAutoFuente.TabIndex = 4
        Me.ImporteSubTotalLabelAutoFuente.Text = "12345.1234"
        Me.ImporteSubTotalLabelAutoFuente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MonedaTotalLabelAutoFuente
        '
        Me.MonedaTotalLabelAutoFuente.AutoSize = True
        Me.MonedaTotalLabelAutoFuente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MonedaTotalLabelAutoFuente.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.MonedaTotalLabelAutoFuente.Location = New System.Drawing.Point(991, 40)
        Me.MonedaTotalLabelAutoFuente.Margin = New System.Windows.Forms.Padding(0)
        Me.MonedaTotalLabelAutoFuente.Name = "MonedaTotalLabelAutoFuente"
        Me.MonedaTotalLabelAutoFuente.Size = New System.Drawing.Size(31, 40)
        Me.MonedaTotalLabelAutoFuente.TabIndex = 3
        Me.MonedaTotalLabelAutoFuente.Text = "€"
        Me.MonedaTotalLabelAutoFuente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonedaUnidadLabelAutoFuente
        '
        Me.MonedaUnidadLabelAutoFuente.AutoSize = True
        Me.MonedaUnidadLabelAutoFuente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MonedaUnidadLabelAutoFuente.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.MonedaUnidadLabelAutoFuente.Location = New System.Drawing.Point(991, 0)
        Me.MonedaUnidadLabelAutoFuente.Margin = New System.Windows.Forms.Padding(0)
        Me.MonedaUnidadLabelAutoFuente.Name = "MonedaUnidadLabelAutoFuente"
        Me.MonedaUnidadLabelAutoFuente.Size = New System.Drawing.Size(31, 40)
        Me.MonedaUnidadLabelAutoFuente.TabIndex = 2
        Me.MonedaUnidadLabelAutoFuente.Text = "€/Kg"
        '
        'PrecioUnitarioLabelAutoFuente
        '
        Me.PrecioUnitarioLabelAutoFuente.AutoSize = True
        Me.PrecioUnitarioLabelAutoFuente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrecioUnitarioLabelAutoFuente.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.PrecioUnitarioLabelAutoFuente.Location = New System.Drawing.Point(797, 0)
        Me.PrecioUnitarioLabelAutoFuente.Margin = New System.Windows.Forms.Padding(0)
        Me.PrecioUnitarioLabelAutoFuente.Name = "PrecioUnitarioLabelAutoFuente"
        Me.PrecioUnitarioLabelAutoFuente.Size = New System.Drawing.Size(194, 40)
        Me.PrecioUnitarioLabelAutoFuente.TabIndex = 1
        Me.PrecioUnitarioLabelAutoFuente.Text = "12345.1234"
        Me.PrecioUnitarioLabelAutoFuente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ConceptoLabelAutoFuente
        '
        Me.ConceptoLabelAutoFuente.AutoSize = True
        Me.ConceptoLabelAutoFuente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConceptoLabelAutoFuente.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ConceptoLabelAutoFuente.Location = New System.Drawing.Point(0, 0)
        Me.ConceptoLabelAutoFuente.Margin = New System.Windows.Forms.Padding(0)
        Me.ConceptoLabelAutoFuente.Name = "ConceptoLabelAutoFuente"
        Me.ConceptoLabelAutoFuente.Size = New System.Drawing.Size(797, 40)
        Me.ConceptoLabelAutoFuente.TabIndex = 0
        Me.ConceptoLabelAutoFuente.Text = "0123456789012345678901234567890123456789012345"
        '
        'DisplayPantalla
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "DisplayPantalla"
        Me.Size = New System.Drawing.Size(1022, 80)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ConceptoLabelAutoFuente As Perifericos.LabelAutoFuente
    Friend WithEvents MonedaUnidadLabelAutoFuente As Perifericos.LabelAutoFuente
    Friend WithEvents PrecioUnitarioLabelAutoFuente As Perifericos.LabelAutoFuente
    Friend WithEvents LiteralSubtotalLabelAutoFuente As Perifericos.LabelAutoFuente
    Friend WithEvents ImporteSubTotalLabelAutoFuente As Perifericos.LabelAutoFuente
    Friend WithEvents MonedaTotalLabelAutoFuente As Perifericos.LabelAutoFuente

End Class
