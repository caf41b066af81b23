<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Abilities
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
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As Pandora.Label
        Dim Label2 As Pandora.Label
        Dim Label4 As Pandora.Label
        Dim Label3 As Pandora.Label
        Dim Label5 As Pandora.Label
        Dim Label6 As Pandora.Label
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDeselectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.clbBlitz = New Pandora.EditBitField()
        Me.clbBushido = New Pandora.EditBitField()
        Me.clbLore = New Pandora.EditBitField()
        Me.clbDance = New Pandora.EditBitField()
        Me.clbRage = New Pandora.EditBitField()
        Me.clbEsper = New Pandora.EditBitField()
        Me.tc = New Pandora.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Label1 = New Pandora.Label()
        Label2 = New Pandora.Label()
        Label4 = New Pandora.Label()
        Label3 = New Pandora.Label()
        Label5 = New Pandora.Label()
        Label6 = New Pandora.Label()
        Me.cms.SuspendLayout()
        Me.tc.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label1.Location = New System.Drawing.Point(4, 4)
        Label1.Size = New System.Drawing.Size(160, 24)
        Label1.Text = "Blitz"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label2.Location = New System.Drawing.Point(4, 32)
        Label2.Size = New System.Drawing.Size(160, 24)
        Label2.Text = "Bushido"
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label4.Location = New System.Drawing.Point(4, 88)
        Label4.Size = New System.Drawing.Size(160, 24)
        Label4.Text = "Lore"
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label3.Location = New System.Drawing.Point(4, 60)
        Label3.Size = New System.Drawing.Size(160, 24)
        Label3.Text = "Dance"
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label5.Location = New System.Drawing.Point(4, 144)
        Label5.Size = New System.Drawing.Size(160, 24)
        Label5.Text = "Rage"
        '
        'Label6
        '
        Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label6.Location = New System.Drawing.Point(4, 116)
        Label6.Size = New System.Drawing.Size(160, 24)
        Label6.Text = "Esper"
        '
        'cms
        '
        Me.cms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSelectAll, Me.btnDeselectAll})
        Me.cms.Name = "cms"
        Me.cms.Size = New System.Drawing.Size(136, 48)
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(135, 22)
        Me.btnSelectAll.Text = "Select All"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(135, 22)
        Me.btnDeselectAll.Text = "Deselect All"
        '
        'clbBlitz
        '
        Me.clbBlitz.Location = New System.Drawing.Point(164, 4)
        Me.clbBlitz.Name = "clbBlitz"
        Me.clbBlitz.Size = New System.Drawing.Size(200, 24)
        Me.clbBlitz.TabIndex = 230
        '
        'clbBushido
        '
        Me.clbBushido.Location = New System.Drawing.Point(164, 32)
        Me.clbBushido.Name = "clbBushido"
        Me.clbBushido.Size = New System.Drawing.Size(200, 24)
        Me.clbBushido.TabIndex = 231
        '
        'clbLore
        '
        Me.clbLore.Location = New System.Drawing.Point(164, 88)
        Me.clbLore.Name = "clbLore"
        Me.clbLore.Size = New System.Drawing.Size(200, 24)
        Me.clbLore.TabIndex = 233
        '
        'clbDance
        '
        Me.clbDance.Location = New System.Drawing.Point(164, 60)
        Me.clbDance.Name = "clbDance"
        Me.clbDance.Size = New System.Drawing.Size(200, 24)
        Me.clbDance.TabIndex = 232
        '
        'clbRage
        '
        Me.clbRage.Location = New System.Drawing.Point(164, 144)
        Me.clbRage.Name = "clbRage"
        Me.clbRage.Size = New System.Drawing.Size(200, 24)
        Me.clbRage.TabIndex = 235
        '
        'clbEsper
        '
        Me.clbEsper.Location = New System.Drawing.Point(164, 116)
        Me.clbEsper.Name = "clbEsper"
        Me.clbEsper.Size = New System.Drawing.Size(200, 24)
        Me.clbEsper.TabIndex = 234
        '
        'tc
        '
        Me.tc.Controls.Add(Me.TabPage1)
        Me.tc.ItemSize = New System.Drawing.Size(757, 24)
        Me.tc.Location = New System.Drawing.Point(4, 4)
        Me.tc.Name = "tc"
        Me.tc.SelectedIndex = 0
        Me.tc.Size = New System.Drawing.Size(760, 504)
        Me.tc.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tc.TabIndex = 238
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Me.clbBlitz)
        Me.TabPage1.Controls.Add(Label6)
        Me.TabPage1.Controls.Add(Me.clbBushido)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Me.clbDance)
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Controls.Add(Me.clbLore)
        Me.TabPage1.Controls.Add(Me.clbRage)
        Me.TabPage1.Controls.Add(Me.clbEsper)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(752, 472)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Abilities"
        '
        'Abilities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 512)
        Me.Controls.Add(Me.tc)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "Abilities"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Abilities"
        Me.cms.ResumeLayout(False)
        Me.tc.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDeselectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents clbBlitz As Pandora.EditBitField
    Friend WithEvents clbBushido As Pandora.EditBitField
    Friend WithEvents clbLore As Pandora.EditBitField
    Friend WithEvents clbDance As Pandora.EditBitField
    Friend WithEvents clbRage As Pandora.EditBitField
    Friend WithEvents clbEsper As Pandora.EditBitField
    Friend WithEvents tc As Pandora.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
End Class
