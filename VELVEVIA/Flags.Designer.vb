Imports Pandora

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Flags
    Inherits EditorForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
                row.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents dgvTreasure As Pandora.DataGridView
    Friend WithEvents cVBA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvStory = New Pandora.DataGridView()
        Me.cStoryOfs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cStoryBit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cStoryState = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cStoryEvent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cStoryLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cStoryContainer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cStoryMapID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvTreasure = New Pandora.DataGridView()
        Me.treasureOffset = New Pandora.TextBoxColumn()
        Me.treasureBit = New Pandora.TextBoxColumn()
        Me.cState = New Pandora.CheckBoxColumn()
        Me.citem1 = New Pandora.TextBoxColumn()
        Me.cmap1 = New Pandora.TextBoxColumn()
        Me.citem2 = New Pandora.TextBoxColumn()
        Me.cmap2 = New Pandora.TextBoxColumn()
        Me.citem3 = New Pandora.TextBoxColumn()
        Me.cmap3 = New Pandora.TextBoxColumn()
        Me.cX = New Pandora.TextBoxColumn()
        Me.cY = New Pandora.TextBoxColumn()
        Me.tc = New Pandora.TabControl()
        Me.tabStory = New System.Windows.Forms.TabPage()
        Me.tabTreasure = New System.Windows.Forms.TabPage()
        Me.lInfo = New Pandora.Label()
        Me.tbFilter = New Pandora.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbQuick = New Pandora.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbShow = New Pandora.ComboBox()
        Dim Label4 As Pandora.Label
        Dim Label1 As Pandora.Label = New Pandora.Label()
        Dim Label2 As Pandora.Label = New Pandora.Label()
        Dim Label3 As Pandora.Label = New Pandora.Label()
        Label4 = New Pandora.Label()
        CType(Me.dgvStory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTreasure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tc.SuspendLayout()
        Me.tabStory.SuspendLayout()
        Me.tabTreasure.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label1.Location = New System.Drawing.Point(532, 304)
        Label1.Size = New System.Drawing.Size(52, 24)
        Label1.Text = "Filter"
        Label1.BitmapFontType = CType(2, Pandora.Common.FontTypeEnum)
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(8, 8)
        Label2.Size = New System.Drawing.Size(112, 24)
        Label2.Text = "Quick Options"
        Label2.BitmapFontType = CType(2, Pandora.Common.FontTypeEnum)
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label3.Location = New System.Drawing.Point(556, 368)
        Label3.Size = New System.Drawing.Size(140, 24)
        Label3.Text = "State"
        Label3.BitmapFontType = CType(2, Pandora.Common.FontTypeEnum)
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(8, 8)
        Label4.Size = New System.Drawing.Size(112, 24)
        Label4.Text = "Filters"
        Label4.BitmapFontType = CType(2, Pandora.Common.FontTypeEnum)
        '
        'dgvStory
        '
        Me.dgvStory.AllowDelete = False
        Me.dgvStory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cStoryOfs, Me.cStoryBit, Me.cStoryState, Me.cStoryEvent, Me.cStoryLocation, Me.cStoryContainer, Me.cStoryMapID})
        Me.dgvStory.EmptySlot = "00 (Empty)"
        Me.dgvStory.Enabled = False
        Me.dgvStory.Location = New System.Drawing.Point(4, 4)
        Me.dgvStory.Name = "dgvStory"
        Me.dgvStory.NullValues = New String(-1) {}
        Me.dgvStory.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvStory.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvStory.Size = New System.Drawing.Size(480, 452)
        Me.dgvStory.TabIndex = 107
        '
        'cStoryOfs
        '
        Me.cStoryOfs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cStoryOfs.DefaultCellStyle = DataGridViewCellStyle1
        Me.cStoryOfs.HeaderText = "Ofs"
        Me.cStoryOfs.Name = "cStoryOfs"
        Me.cStoryOfs.ReadOnly = True
        Me.cStoryOfs.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cStoryOfs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cStoryOfs.Visible = False
        '
        'cStoryBit
        '
        Me.cStoryBit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cStoryBit.DefaultCellStyle = DataGridViewCellStyle2
        Me.cStoryBit.HeaderText = "Bit"
        Me.cStoryBit.Name = "cStoryBit"
        Me.cStoryBit.ReadOnly = True
        Me.cStoryBit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cStoryBit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cStoryBit.Visible = False
        '
        'cStoryState
        '
        Me.cStoryState.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.cStoryState.FillWeight = 20.0!
        Me.cStoryState.HeaderText = ""
        Me.cStoryState.Name = "cStoryState"
        Me.cStoryState.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cStoryState.Width = 20
        '
        'cStoryEvent
        '
        Me.cStoryEvent.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cStoryEvent.FillWeight = 342.0!
        Me.cStoryEvent.HeaderText = "Event"
        Me.cStoryEvent.Name = "cStoryEvent"
        Me.cStoryEvent.ReadOnly = True
        Me.cStoryEvent.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cStoryLocation
        '
        Me.cStoryLocation.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cStoryLocation.FillWeight = 342.0!
        Me.cStoryLocation.HeaderText = "Location"
        Me.cStoryLocation.Name = "cStoryLocation"
        Me.cStoryLocation.ReadOnly = True
        Me.cStoryLocation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cStoryContainer
        '
        Me.cStoryContainer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cStoryContainer.HeaderText = "Container"
        Me.cStoryContainer.Name = "cStoryContainer"
        Me.cStoryContainer.ReadOnly = True
        Me.cStoryContainer.Visible = False
        '
        'cStoryMapID
        '
        Me.cStoryMapID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cStoryMapID.DefaultCellStyle = DataGridViewCellStyle3
        Me.cStoryMapID.FillWeight = 50.0!
        Me.cStoryMapID.HeaderText = "MapID"
        Me.cStoryMapID.Name = "cStoryMapID"
        Me.cStoryMapID.ReadOnly = True
        Me.cStoryMapID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cStoryMapID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cStoryMapID.Visible = False
        '
        'dgvTreasure
        '
        Me.dgvTreasure.AllowDelete = False
        Me.dgvTreasure.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.treasureOffset, Me.treasureBit, Me.cState, Me.citem1, Me.cmap1, Me.citem2, Me.cmap2, Me.citem3, Me.cmap3, Me.cX, Me.cY})
        Me.dgvTreasure.EmptySlot = "00 (Empty)"
        Me.dgvTreasure.Location = New System.Drawing.Point(4, 4)
        Me.dgvTreasure.Name = "dgvTreasure"
        Me.dgvTreasure.NullValues = New String() {"0000:---:"}
        Me.dgvTreasure.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvTreasure.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTreasure.ShowFlags = True
        Me.dgvTreasure.Size = New System.Drawing.Size(480, 451)
        Me.dgvTreasure.TabIndex = 107
        '
        'treasureOffset
        '
        Me.treasureOffset.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.treasureOffset.DefaultCellStyle = DataGridViewCellStyle4
        Me.treasureOffset.HeaderText = "Ofs"
        Me.treasureOffset.Name = "treasureOffset"
        Me.treasureOffset.ReadOnly = True
        Me.treasureOffset.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.treasureOffset.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.treasureOffset.Visible = False
        '
        'treasureBit
        '
        Me.treasureBit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.treasureBit.DefaultCellStyle = DataGridViewCellStyle5
        Me.treasureBit.HeaderText = "Bit"
        Me.treasureBit.Name = "treasureBit"
        Me.treasureBit.ReadOnly = True
        Me.treasureBit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.treasureBit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.treasureBit.Visible = False
        '
        'cState
        '
        Me.cState.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.cState.FillWeight = 24.0!
        Me.cState.HeaderText = ""
        Me.cState.Name = "cState"
        Me.cState.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cState.Width = 24
        '
        'citem1
        '
        Me.citem1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.citem1.DefaultCellStyle = DataGridViewCellStyle6
        Me.citem1.FillWeight = 228.0!
        Me.citem1.HeaderText = "item1"
        Me.citem1.Name = "citem1"
        Me.citem1.ReadOnly = True
        Me.citem1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.citem1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cmap1
        '
        Me.cmap1.HeaderText = "map1"
        Me.cmap1.Name = "cmap1"
        Me.cmap1.Visible = False
        '
        'citem2
        '
        Me.citem2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.citem2.DefaultCellStyle = DataGridViewCellStyle7
        Me.citem2.FillWeight = 228.0!
        Me.citem2.HeaderText = "item2"
        Me.citem2.Name = "citem2"
        Me.citem2.ReadOnly = True
        Me.citem2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.citem2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cmap2
        '
        Me.cmap2.HeaderText = "map2"
        Me.cmap2.Name = "cmap2"
        Me.cmap2.Visible = False
        '
        'citem3
        '
        Me.citem3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.citem3.DefaultCellStyle = DataGridViewCellStyle8
        Me.citem3.HeaderText = "item3"
        Me.citem3.Name = "citem3"
        Me.citem3.ReadOnly = True
        Me.citem3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.citem3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cmap3
        '
        Me.cmap3.HeaderText = "map3"
        Me.cmap3.Name = "cmap3"
        Me.cmap3.Visible = False
        '
        'cX
        '
        Me.cX.HeaderText = "X"
        Me.cX.Name = "cX"
        Me.cX.Visible = False
        '
        'cY
        '
        Me.cY.HeaderText = "Y"
        Me.cY.Name = "cY"
        Me.cY.Visible = False
        '
        'tc
        '
        Me.tc.Controls.Add(Me.tabStory)
        Me.tc.Controls.Add(Me.tabTreasure)
        Me.tc.ItemSize = New System.Drawing.Size(378, 24)
        Me.tc.Location = New System.Drawing.Point(4, 4)
        Me.tc.Name = "tc"
        Me.tc.SelectedIndex = 0
        Me.tc.Size = New System.Drawing.Size(760, 504)
        Me.tc.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tc.TabIndex = 12
        '
        'tabStory
        '
        Me.tabStory.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabStory.Controls.Add(Me.dgvStory)
        Me.tabStory.Location = New System.Drawing.Point(4, 4)
        Me.tabStory.Name = "tabStory"
        Me.tabStory.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStory.Size = New System.Drawing.Size(752, 472)
        Me.tabStory.TabIndex = 0
        Me.tabStory.Text = "Story"
        '
        'tabTreasure
        '
        Me.tabTreasure.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabTreasure.Controls.Add(Label3)
        Me.tabTreasure.Controls.Add(Me.dgvTreasure)
        Me.tabTreasure.Controls.Add(Label1)
        Me.tabTreasure.Location = New System.Drawing.Point(4, 4)
        Me.tabTreasure.Name = "tabTreasure"
        Me.tabTreasure.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTreasure.Size = New System.Drawing.Size(752, 472)
        Me.tabTreasure.TabIndex = 1
        Me.tabTreasure.Text = "Treasure"
        '
        'lInfo
        '
        Me.lInfo.Font = New System.Drawing.Font("Segoe UI", 7.5!, System.Drawing.FontStyle.Bold)
        Me.lInfo.Location = New System.Drawing.Point(500, 192)
        Me.lInfo.Size = New System.Drawing.Size(256, 268)
        Me.lInfo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lInfo.BitmapFontType = CType(3, Pandora.Common.FontTypeEnum)
        '
        'tbFilter
        '
        Me.tbFilter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.tbFilter.Location = New System.Drawing.Point(8, 60)
        Me.tbFilter.Name = "tbFilter"
        Me.tbFilter.NumericOnly = False
        Me.tbFilter.Size = New System.Drawing.Size(224, 24)
        Me.tbFilter.TabIndex = 104
        Me.tbFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.cmbQuick)
        Me.Panel1.Font = New System.Drawing.Font("Segoe UI", 8.5!, System.Drawing.FontStyle.Bold)
        Me.Panel1.Location = New System.Drawing.Point(527, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 64)
        Me.Panel1.TabIndex = 340
        '
        'cmbQuick
        '
        Me.cmbQuick.Formatting = CType(2, Pandora.ComboBox.FormattingMode)
        Me.cmbQuick.Items.AddRange(New Object() {"Set all items to Complete", "Set all items to Incomplete"})
        Me.cmbQuick.Location = New System.Drawing.Point(8, 32)
        Me.cmbQuick.Name = "cmbQuick"
        Me.cmbQuick.Size = New System.Drawing.Size(224, 24)
        Me.cmbQuick.TabIndex = 103
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Me.cmbShow)
        Me.Panel2.Controls.Add(Me.tbFilter)
        Me.Panel2.Font = New System.Drawing.Font("Segoe UI", 8.5!, System.Drawing.FontStyle.Bold)
        Me.Panel2.Location = New System.Drawing.Point(527, 88)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 92)
        Me.Panel2.TabIndex = 341
        '
        'cmbShow
        '
        Me.cmbShow.Formatting = CType(2, Pandora.ComboBox.FormattingMode)
        Me.cmbShow.Items.AddRange(New Object() {"Show All", "Show Complete", "Show Incomplete"})
        Me.cmbShow.Location = New System.Drawing.Point(8, 32)
        Me.cmbShow.Name = "cmbShow"
        Me.cmbShow.Size = New System.Drawing.Size(224, 24)
        Me.cmbShow.TabIndex = 103
        '
        'Flags
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 512)
        Me.Controls.Add(Me.lInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tc)
        Me.Name = "Flags"
        Me.Text = "Flags"
        CType(Me.dgvStory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTreasure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tc.ResumeLayout(False)
        Me.tabStory.ResumeLayout(False)
        Me.tabTreasure.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvStory As Pandora.DataGridView
    Friend WithEvents cStoryOfs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cStoryBit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cStoryState As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cStoryEvent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cStoryLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cStoryContainer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cStoryMapID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tc As Pandora.TabControl
    Friend WithEvents tabStory As System.Windows.Forms.TabPage
    Friend WithEvents tabTreasure As System.Windows.Forms.TabPage
    Friend WithEvents tbFilter As Pandora.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbQuick As Pandora.ComboBox
    Friend WithEvents lInfo As Pandora.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmbShow As Pandora.ComboBox
    Friend WithEvents treasureOffset As Pandora.TextBoxColumn
    Friend WithEvents treasureBit As Pandora.TextBoxColumn
    Friend WithEvents cState As Pandora.CheckBoxColumn
    Friend WithEvents citem1 As Pandora.TextBoxColumn
    Friend WithEvents cmap1 As Pandora.TextBoxColumn
    Friend WithEvents citem2 As Pandora.TextBoxColumn
    Friend WithEvents cmap2 As Pandora.TextBoxColumn
    Friend WithEvents citem3 As Pandora.TextBoxColumn
    Friend WithEvents cmap3 As Pandora.TextBoxColumn
    Friend WithEvents cX As Pandora.TextBoxColumn
    Friend WithEvents cY As Pandora.TextBoxColumn

End Class
