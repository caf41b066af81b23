<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inventory
    Inherits Pandora.EditorForm

    'Form overrides dispose to clean up the component list.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvInv = New Pandora.DataGridView()
        Me.TextBoxColumn1 = New Pandora.TextBoxColumn()
        Me.Column1 = New Pandora.TextBoxColumn()
        Me.tbQuantity = New Pandora.EditNumber()
        Me.cmbRare = New Pandora.EditBitField()
        Me.cmbItemID = New Pandora.EditIndex()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbQuick = New Pandora.ComboBox()
        Me.TabControl1 = New Pandora.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Dim Label1 As Pandora.Label = New Pandora.Label()
        Dim Label2 As Pandora.Label = New Pandora.Label()
        Dim Label3 As Pandora.Label = New Pandora.Label()
        Dim Label4 As Pandora.Label = New Pandora.Label()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label1.Location = New System.Drawing.Point(4, 368)
        Label1.Size = New System.Drawing.Size(160, 24)
        Label1.Text = "Item"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label2.Location = New System.Drawing.Point(4, 396)
        Label2.Size = New System.Drawing.Size(160, 24)
        Label2.Text = "Quantity"
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label3.Location = New System.Drawing.Point(4, 440)
        Label3.Size = New System.Drawing.Size(160, 24)
        Label3.Text = "Rare Items"
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(8, 8)
        Label4.Size = New System.Drawing.Size(224, 24)
        Label4.Text = "Quick Options"
        '
        'dgvInv
        '
        Me.dgvInv.AllowDelete = False
        Me.dgvInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TextBoxColumn1, Me.Column1})
        Me.dgvInv.EmptySlot = "0000:------"
        Me.dgvInv.Location = New System.Drawing.Point(4, 4)
        Me.dgvInv.Name = "dgvInv"
        Me.dgvInv.NullValues = Nothing
        Me.dgvInv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 7.5!, System.Drawing.FontStyle.Bold)
        Me.dgvInv.RowTemplate.Height = 36
        Me.dgvInv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInv.Size = New System.Drawing.Size(360, 358)
        Me.dgvInv.TabIndex = 144
        '
        'TextBoxColumn1
        '
        Me.TextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.TextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.TextBoxColumn1.FillWeight = 200.0!
        Me.TextBoxColumn1.HeaderText = "Item"
        Me.TextBoxColumn1.Name = "TextBoxColumn1"
        Me.TextBoxColumn1.ReadOnly = True
        Me.TextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.Width = 64
        '
        'tbQuantity
        '
        Me.tbQuantity.Location = New System.Drawing.Point(164, 396)
        Me.tbQuantity.Name = "tbQuantity"
        Me.tbQuantity.Ratio = "1"
        Me.tbQuantity.Size = New System.Drawing.Size(64, 24)
        Me.tbQuantity.TabIndex = 147
        '
        'cmbRare
        '
        Me.cmbRare.Location = New System.Drawing.Point(164, 440)
        Me.cmbRare.Name = "cmbRare"
        Me.cmbRare.Size = New System.Drawing.Size(200, 24)
        Me.cmbRare.TabIndex = 153
        '
        'cmbItemID
        '
        Me.cmbItemID.Location = New System.Drawing.Point(164, 368)
        Me.cmbItemID.Name = "cmbItemID"
        Me.cmbItemID.Size = New System.Drawing.Size(200, 24)
        Me.cmbItemID.TabIndex = 157
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.cmbQuick)
        Me.Panel1.Font = New System.Drawing.Font("Segoe UI", 8.5!, System.Drawing.FontStyle.Bold)
        Me.Panel1.Location = New System.Drawing.Point(527, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 64)
        Me.Panel1.TabIndex = 340
        '
        'cmbQuick
        '
        Me.cmbQuick.Formatting = Pandora.ComboBox.FormattingMode.Uppercase
        Me.cmbQuick.Items.AddRange(New Object() {"Fill Inventory", "Empty Inventory"})
        Me.cmbQuick.Location = New System.Drawing.Point(8, 32)
        Me.cmbQuick.Name = "cmbQuick"
        Me.cmbQuick.Size = New System.Drawing.Size(224, 24)
        Me.cmbQuick.TabIndex = 103
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ItemSize = New System.Drawing.Size(757, 24)
        Me.TabControl1.Location = New System.Drawing.Point(4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(760, 504)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 344
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.dgvInv)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.cmbItemID)
        Me.TabPage1.Controls.Add(Me.tbQuantity)
        Me.TabPage1.Controls.Add(Me.cmbRare)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(752, 472)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Inventory"
        '
        'Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 512)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "Inventory"
        Me.Text = "Inventory"
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvInv As Pandora.DataGridView
    Friend WithEvents TextBoxColumn1 As Pandora.TextBoxColumn
    Friend WithEvents Column1 As Pandora.TextBoxColumn
    Friend WithEvents tbQuantity As Pandora.EditNumber
    Friend WithEvents cmbRare As Pandora.EditBitField
    Friend WithEvents cmbItemID As Pandora.EditIndex
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbQuick As Pandora.ComboBox
    Friend WithEvents TabControl1 As Pandora.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
End Class
